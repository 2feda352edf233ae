Partial Class UcHomeIncomeDistributionEvent
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Dim calcGDistPerUnnit_ConditionValidationRule As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim cmbDistType_ConditionValidationRule As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UcHomeIncomeDistributionEvent))
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim txtDistNo_ConditionValidationRule As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim calcDistPerUnit_ConditionValidationRule As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem30 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem33 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem34 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip35 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem35 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip36 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem36 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem36 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip37 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem37 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem37 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim cmbFundCode_ConditionValidationRule As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem38 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem38 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim SuperToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem39 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip41 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem41 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem41 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip43 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem43 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem43 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem45 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip47 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem47 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem47 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip49 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem49 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem49 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.gccStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccStatusDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccNewUnitPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.calcWTHTaxUnit = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.calcReinvestUnit = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.CalcWTHTaxAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.CalcWTHTax = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.calcGDistPerUnnit = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.lblRemarks = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpEntitlementDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDistType = New FendarenControls.FendarenLookUpEdit()
        Me.calcTotUnits = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.calcReInvestAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.calcForTaxation = New DevExpress.XtraEditors.CalcEdit()
        Me.lblForTaxation = New DevExpress.XtraEditors.LabelControl()
        Me.calcLocTaxation = New DevExpress.XtraEditors.CalcEdit()
        Me.lblLocTaxation = New DevExpress.XtraEditors.LabelControl()
        Me.calcNetDist = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNetDist = New DevExpress.XtraEditors.LabelControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnHolDetails = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReset = New DevExpress.XtraEditors.SimpleButton()
        Me.chkReinvest = New DevExpress.XtraEditors.CheckEdit()
        Me.lblReinvestDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtpReInvestDate = New DevExpress.XtraEditors.DateEdit()
        Me.calcNonTaxInc = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.calcNonAllowExp = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.calcTaxIncome = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.lblPayDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtpPayDate = New DevExpress.XtraEditors.DateEdit()
        Me.txtDistNo = New DevExpress.XtraEditors.TextEdit()
        Me.lblDistNo = New DevExpress.XtraEditors.LabelControl()
        Me.lblDistType = New DevExpress.XtraEditors.LabelControl()
        Me.chkNewEvent = New DevExpress.XtraEditors.CheckEdit()
        Me.calcTaxRate = New DevExpress.XtraEditors.CalcEdit()
        Me.txtEventID = New DevExpress.XtraEditors.TextEdit()
        Me.calcDistPerUnit = New DevExpress.XtraEditors.CalcEdit()
        Me.txtStatus = New DevExpress.XtraEditors.TextEdit()
        Me.calcNewUnitPrice = New DevExpress.XtraEditors.CalcEdit()
        Me.calcNAVBeforeDist = New DevExpress.XtraEditors.CalcEdit()
        Me.calcTotDist = New DevExpress.XtraEditors.CalcEdit()
        Me.calcDivEqualization = New DevExpress.XtraEditors.CalcEdit()
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.lblNewUnitPrice = New DevExpress.XtraEditors.LabelControl()
        Me.lblNAVBeforeDist = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotDistribution = New DevExpress.XtraEditors.LabelControl()
        Me.lblDivEqualisation = New DevExpress.XtraEditors.LabelControl()
        Me.lblTaxRate = New DevExpress.XtraEditors.LabelControl()
        Me.lblExDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblFundCode = New DevExpress.XtraEditors.LabelControl()
        Me.lblEventID = New DevExpress.XtraEditors.LabelControl()
        Me.lblDescription = New DevExpress.XtraEditors.LabelControl()
        Me.lblDistributionPerUnit = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.dtpExDate = New DevExpress.XtraEditors.DateEdit()
        Me.xtcEvent = New DevExpress.XtraTab.XtraTabControl()
        Me.xtpDeclareEvent = New DevExpress.XtraTab.XtraTabPage()
        Me.xtpGenEvent = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.grpIncDistList = New DevExpress.XtraEditors.GroupControl()
        Me.gcGenIncDist = New DevExpress.XtraGrid.GridControl()
        Me.gvGenIncDist = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gccSelect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccEventID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccDistType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccDistNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccEntitlementDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccExDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccPaymentDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccGDistPerUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccDistPerUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTotalUnits = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTotDist = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTaxIncome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTaxRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccLocalTaxation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccForTaxation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccNonAllowExp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccNonTaxableInc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccDivEqualization = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccNetDistAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccWTHTaxRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccNAVBeforeDist = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccReinvestDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccReinvestUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccReinvestAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcTotalExecuted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTotalRecords = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccWTHTaxAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccWTHTaxUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RPGenIncDistProgress = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ListMessage = New DevExpress.XtraEditors.ListBoxControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnResetStatus = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGenerate = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkAll = New DevExpress.XtraEditors.CheckEdit()
        Me.btnList = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpGenExDate = New DevExpress.XtraEditors.DateEdit()
        Me.DxValidationEvent = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.pHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.calcWTHTaxUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcReinvestUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcWTHTaxAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcWTHTax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcGDistPerUnnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEntitlementDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEntitlementDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDistType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcTotUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcReInvestAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcForTaxation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcLocTaxation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcNetDist.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.chkReinvest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpReInvestDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpReInvestDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcNonTaxInc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcNonAllowExp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcTaxIncome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpPayDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpPayDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDistNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNewEvent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcTaxRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEventID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcDistPerUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcNewUnitPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcNAVBeforeDist.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcTotDist.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcDivEqualization.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpExDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpExDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtcEvent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcEvent.SuspendLayout()
        Me.xtpDeclareEvent.SuspendLayout()
        Me.xtpGenEvent.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.grpIncDistList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpIncDistList.SuspendLayout()
        CType(Me.gcGenIncDist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGenIncDist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPGenIncDistProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ListMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.chkAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpGenExDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpGenExDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationEvent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gccStatus
        '
        Me.gccStatus.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccStatus.AppearanceCell.Options.UseFont = True
        Me.gccStatus.Caption = "Status"
        Me.gccStatus.FieldName = "Status"
        Me.gccStatus.MinWidth = 39
        Me.gccStatus.Name = "gccStatus"
        Me.gccStatus.OptionsColumn.AllowEdit = False
        Me.gccStatus.OptionsColumn.ReadOnly = True
        Me.gccStatus.Visible = True
        Me.gccStatus.VisibleIndex = 3
        Me.gccStatus.Width = 149
        '
        'gccStatusDesc
        '
        Me.gccStatusDesc.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccStatusDesc.AppearanceCell.Options.UseFont = True
        Me.gccStatusDesc.Caption = "Status Desc."
        Me.gccStatusDesc.FieldName = "StatusDesc"
        Me.gccStatusDesc.MinWidth = 39
        Me.gccStatusDesc.Name = "gccStatusDesc"
        Me.gccStatusDesc.OptionsColumn.AllowEdit = False
        Me.gccStatusDesc.OptionsColumn.ReadOnly = True
        Me.gccStatusDesc.Visible = True
        Me.gccStatusDesc.VisibleIndex = 4
        Me.gccStatusDesc.Width = 149
        '
        'gccNewUnitPrice
        '
        Me.gccNewUnitPrice.Caption = "Reinvestment Price"
        Me.gccNewUnitPrice.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.gccNewUnitPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccNewUnitPrice.FieldName = "NewUnitPrice"
        Me.gccNewUnitPrice.MinWidth = 39
        Me.gccNewUnitPrice.Name = "gccNewUnitPrice"
        Me.gccNewUnitPrice.OptionsColumn.AllowEdit = False
        Me.gccNewUnitPrice.OptionsColumn.ReadOnly = True
        Me.gccNewUnitPrice.Visible = True
        Me.gccNewUnitPrice.VisibleIndex = 27
        Me.gccNewUnitPrice.Width = 149
        '
        'pHeader
        '
        Me.pHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pHeader.Controls.Add(Me.PicLogo)
        Me.pHeader.Controls.Add(Me.LblHeaderDesc)
        Me.pHeader.Controls.Add(Me.LblHeader)
        Me.pHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pHeader.Location = New System.Drawing.Point(0, 0)
        Me.pHeader.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(1886, 102)
        Me.pHeader.TabIndex = 4
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(86, 2)
        Me.PicLogo.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(101, 94)
        Me.PicLogo.TabIndex = 5
        '
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Appearance.Options.UseFont = True
        Me.LblHeaderDesc.Appearance.Options.UseForeColor = True
        Me.LblHeaderDesc.Location = New System.Drawing.Point(214, 53)
        Me.LblHeaderDesc.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(701, 32)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Unit Registry Income Distribution Event Declaration and Process Screen"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(214, 8)
        Me.LblHeader.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(346, 45)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Income Distribution Event"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.LabelControl13)
        Me.Panel1.Controls.Add(Me.calcWTHTaxUnit)
        Me.Panel1.Controls.Add(Me.LabelControl12)
        Me.Panel1.Controls.Add(Me.calcReinvestUnit)
        Me.Panel1.Controls.Add(Me.LabelControl11)
        Me.Panel1.Controls.Add(Me.CalcWTHTaxAmt)
        Me.Panel1.Controls.Add(Me.LabelControl10)
        Me.Panel1.Controls.Add(Me.CalcWTHTax)
        Me.Panel1.Controls.Add(Me.LabelControl9)
        Me.Panel1.Controls.Add(Me.calcGDistPerUnnit)
        Me.Panel1.Controls.Add(Me.LabelControl8)
        Me.Panel1.Controls.Add(Me.lblRemarks)
        Me.Panel1.Controls.Add(Me.LabelControl4)
        Me.Panel1.Controls.Add(Me.dtpEntitlementDate)
        Me.Panel1.Controls.Add(Me.LabelControl3)
        Me.Panel1.Controls.Add(Me.cmbDistType)
        Me.Panel1.Controls.Add(Me.calcTotUnits)
        Me.Panel1.Controls.Add(Me.LabelControl2)
        Me.Panel1.Controls.Add(Me.calcReInvestAmt)
        Me.Panel1.Controls.Add(Me.calcForTaxation)
        Me.Panel1.Controls.Add(Me.lblForTaxation)
        Me.Panel1.Controls.Add(Me.calcLocTaxation)
        Me.Panel1.Controls.Add(Me.lblLocTaxation)
        Me.Panel1.Controls.Add(Me.calcNetDist)
        Me.Panel1.Controls.Add(Me.lblNetDist)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.chkReinvest)
        Me.Panel1.Controls.Add(Me.lblReinvestDate)
        Me.Panel1.Controls.Add(Me.dtpReInvestDate)
        Me.Panel1.Controls.Add(Me.calcNonTaxInc)
        Me.Panel1.Controls.Add(Me.LabelControl7)
        Me.Panel1.Controls.Add(Me.calcNonAllowExp)
        Me.Panel1.Controls.Add(Me.LabelControl6)
        Me.Panel1.Controls.Add(Me.calcTaxIncome)
        Me.Panel1.Controls.Add(Me.LabelControl5)
        Me.Panel1.Controls.Add(Me.lblPayDate)
        Me.Panel1.Controls.Add(Me.dtpPayDate)
        Me.Panel1.Controls.Add(Me.txtDistNo)
        Me.Panel1.Controls.Add(Me.lblDistNo)
        Me.Panel1.Controls.Add(Me.lblDistType)
        Me.Panel1.Controls.Add(Me.chkNewEvent)
        Me.Panel1.Controls.Add(Me.calcTaxRate)
        Me.Panel1.Controls.Add(Me.txtEventID)
        Me.Panel1.Controls.Add(Me.calcDistPerUnit)
        Me.Panel1.Controls.Add(Me.txtStatus)
        Me.Panel1.Controls.Add(Me.calcNewUnitPrice)
        Me.Panel1.Controls.Add(Me.calcNAVBeforeDist)
        Me.Panel1.Controls.Add(Me.calcTotDist)
        Me.Panel1.Controls.Add(Me.calcDivEqualization)
        Me.Panel1.Controls.Add(Me.txtDescription)
        Me.Panel1.Controls.Add(Me.lblStatus)
        Me.Panel1.Controls.Add(Me.lblNewUnitPrice)
        Me.Panel1.Controls.Add(Me.lblNAVBeforeDist)
        Me.Panel1.Controls.Add(Me.lblTotDistribution)
        Me.Panel1.Controls.Add(Me.lblDivEqualisation)
        Me.Panel1.Controls.Add(Me.lblTaxRate)
        Me.Panel1.Controls.Add(Me.lblExDate)
        Me.Panel1.Controls.Add(Me.lblFundCode)
        Me.Panel1.Controls.Add(Me.lblEventID)
        Me.Panel1.Controls.Add(Me.lblDescription)
        Me.Panel1.Controls.Add(Me.lblDistributionPerUnit)
        Me.Panel1.Controls.Add(Me.cmbFundCode)
        Me.Panel1.Controls.Add(Me.dtpExDate)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1882, 1000)
        Me.Panel1.TabIndex = 2
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(902, 495)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(197, 25)
        Me.LabelControl13.TabIndex = 186
        Me.LabelControl13.Text = "Withholding Tax Unit"
        '
        'calcWTHTaxUnit
        '
        Me.calcWTHTaxUnit.Enabled = False
        Me.calcWTHTaxUnit.Location = New System.Drawing.Point(1173, 488)
        Me.calcWTHTaxUnit.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcWTHTaxUnit.Name = "calcWTHTaxUnit"
        Me.calcWTHTaxUnit.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcWTHTaxUnit.Properties.Appearance.Options.UseBackColor = True
        Me.calcWTHTaxUnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcWTHTaxUnit.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcWTHTaxUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcWTHTaxUnit.Size = New System.Drawing.Size(237, 40)
        ToolTipTitleItem1.Text = "Total Units"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Total No. of Units Entitle for Distribution"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.calcWTHTaxUnit.SuperTip = SuperToolTip1
        Me.calcWTHTaxUnit.TabIndex = 27
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(51, 633)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(180, 25)
        Me.LabelControl12.TabIndex = 184
        Me.LabelControl12.Text = "Reinvestment Units"
        '
        'calcReinvestUnit
        '
        Me.calcReinvestUnit.Enabled = False
        Me.calcReinvestUnit.Location = New System.Drawing.Point(333, 626)
        Me.calcReinvestUnit.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcReinvestUnit.Name = "calcReinvestUnit"
        Me.calcReinvestUnit.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcReinvestUnit.Properties.Appearance.Options.UseBackColor = True
        Me.calcReinvestUnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcReinvestUnit.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcReinvestUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcReinvestUnit.Size = New System.Drawing.Size(231, 40)
        ToolTipTitleItem2.Text = "Total Units"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Total No. of Units Entitle for Distribution"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.calcReinvestUnit.SuperTip = SuperToolTip2
        Me.calcReinvestUnit.TabIndex = 14
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(902, 540)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(167, 25)
        Me.LabelControl11.TabIndex = 182
        Me.LabelControl11.Text = "Withholding Tax^"
        '
        'CalcWTHTaxAmt
        '
        Me.CalcWTHTaxAmt.Location = New System.Drawing.Point(1173, 533)
        Me.CalcWTHTaxAmt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.CalcWTHTaxAmt.Name = "CalcWTHTaxAmt"
        Me.CalcWTHTaxAmt.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcWTHTaxAmt.Properties.Appearance.Options.UseBackColor = True
        Me.CalcWTHTaxAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcWTHTaxAmt.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.CalcWTHTaxAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcWTHTaxAmt.Size = New System.Drawing.Size(237, 40)
        ToolTipTitleItem3.Text = "Foreign Taxation"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Please Enter Foreign Taxation Amount"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.CalcWTHTaxAmt.SuperTip = SuperToolTip3
        Me.CalcWTHTaxAmt.TabIndex = 28
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Italic)
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(51, 864)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(5)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(1445, 25)
        Me.LabelControl10.TabIndex = 180
        Me.LabelControl10.Text = "^ Withholding tax will be calculated for Account Category (Account CAT CALSAVO) with " &
    "Distribution Withholding Tax Flag = 1 and Withholding Tax Rate <> 0"
        '
        'CalcWTHTax
        '
        Me.CalcWTHTax.Location = New System.Drawing.Point(1173, 442)
        Me.CalcWTHTax.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.CalcWTHTax.Name = "CalcWTHTax"
        Me.CalcWTHTax.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcWTHTax.Properties.Appearance.Options.UseBackColor = True
        Me.CalcWTHTax.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcWTHTax.Properties.DisplayFormat.FormatString = "#,##0.00%;(#,##0.00)%;0.00%"
        Me.CalcWTHTax.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcWTHTax.Size = New System.Drawing.Size(237, 40)
        ToolTipTitleItem4.Text = "Withholding Tax"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Withholding Tax on Account Category's Distribution Withholding Tax Flag = 1 on Se" &
    "lected Fund Type"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.CalcWTHTax.SuperTip = SuperToolTip4
        Me.CalcWTHTax.TabIndex = 26
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(902, 449)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(216, 25)
        Me.LabelControl9.TabIndex = 178
        Me.LabelControl9.Text = "Withholding Tax Rate^"
        '
        'calcGDistPerUnnit
        '
        Me.calcGDistPerUnnit.Location = New System.Drawing.Point(333, 488)
        Me.calcGDistPerUnnit.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcGDistPerUnnit.Name = "calcGDistPerUnnit"
        Me.calcGDistPerUnnit.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcGDistPerUnnit.Properties.Appearance.Options.UseBackColor = True
        Me.calcGDistPerUnnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcGDistPerUnnit.Properties.DisplayFormat.FormatString = "#,##0.000000;(#,##0.000000);0.000000"
        Me.calcGDistPerUnnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcGDistPerUnnit.Size = New System.Drawing.Size(231, 40)
        ToolTipTitleItem5.Text = "Distribution Per Unit (Gross Distribution)"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Please Enter Distribution Per Unit (Gross Distribution)"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.calcGDistPerUnnit.SuperTip = SuperToolTip5
        Me.calcGDistPerUnnit.TabIndex = 11
        calcGDistPerUnnit_ConditionValidationRule.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.NotEquals
        calcGDistPerUnnit_ConditionValidationRule.ErrorText = "Distribution Per Unit Cannot be Zero"
        calcGDistPerUnnit_ConditionValidationRule.Value1 = "0"
        Me.DxValidationEvent.SetValidationRule(Me.calcGDistPerUnnit, calcGDistPerUnnit_ConditionValidationRule)
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(51, 495)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(264, 25)
        Me.LabelControl8.TabIndex = 176
        Me.LabelControl8.Text = "Distribution Per Unit (Gross)"
        '
        'lblRemarks
        '
        Me.lblRemarks.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Italic)
        Me.lblRemarks.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblRemarks.Appearance.Options.UseFont = True
        Me.lblRemarks.Appearance.Options.UseForeColor = True
        Me.lblRemarks.Location = New System.Drawing.Point(51, 829)
        Me.lblRemarks.Margin = New System.Windows.Forms.Padding(5)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Size = New System.Drawing.Size(558, 25)
        Me.lblRemarks.TabIndex = 175
        Me.lblRemarks.Text = "* Please leave reinvestment price as 0 if price is not known"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(51, 357)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(72, 25)
        Me.LabelControl4.TabIndex = 174
        Me.LabelControl4.Text = "Ex Date"
        '
        'dtpEntitlementDate
        '
        Me.dtpEntitlementDate.EditValue = Nothing
        Me.dtpEntitlementDate.Location = New System.Drawing.Point(333, 304)
        Me.dtpEntitlementDate.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.dtpEntitlementDate.Name = "dtpEntitlementDate"
        Me.dtpEntitlementDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpEntitlementDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpEntitlementDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpEntitlementDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpEntitlementDate.Size = New System.Drawing.Size(231, 40)
        ToolTipTitleItem6.Text = "Entitlement Date"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Please Enter Entitlement Date"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.dtpEntitlementDate.SuperTip = SuperToolTip6
        Me.dtpEntitlementDate.TabIndex = 7
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(51, 677)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(206, 25)
        Me.LabelControl3.TabIndex = 172
        Me.LabelControl3.Text = "Reinvestment Amount"
        '
        'cmbDistType
        '
        Me.cmbDistType.Location = New System.Drawing.Point(333, 213)
        Me.cmbDistType.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cmbDistType.Name = "cmbDistType"
        Me.cmbDistType.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.cmbDistType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbDistType.Properties.Appearance.Options.UseBackColor = True
        Me.cmbDistType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.cmbDistType.Properties.DropDownRows = 8
        Me.cmbDistType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbDistType.Properties.HotTrackItems = False
        Me.cmbDistType.Properties.NullText = ""
        Me.cmbDistType.Properties.PopupWidth = 699
        Me.cmbDistType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoFilter
        Me.cmbDistType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbDistType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbDistType.Size = New System.Drawing.Size(231, 40)
        ToolTipTitleItem7.Text = "Distribution Type"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Please Select Distribution Type"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.cmbDistType.SuperTip = SuperToolTip7
        Me.cmbDistType.TabIndex = 5
        cmbDistType_ConditionValidationRule.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        cmbDistType_ConditionValidationRule.ErrorText = "Please Enter Fund Code"
        Me.DxValidationEvent.SetValidationRule(Me.cmbDistType, cmbDistType_ConditionValidationRule)
        '
        'calcTotUnits
        '
        Me.calcTotUnits.Enabled = False
        Me.calcTotUnits.Location = New System.Drawing.Point(333, 580)
        Me.calcTotUnits.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcTotUnits.Name = "calcTotUnits"
        Me.calcTotUnits.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcTotUnits.Properties.Appearance.Options.UseBackColor = True
        Me.calcTotUnits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcTotUnits.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcTotUnits.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcTotUnits.Size = New System.Drawing.Size(231, 40)
        ToolTipTitleItem8.Text = "Total Units"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Total No. of Units Entitle for Distribution"
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.calcTotUnits.SuperTip = SuperToolTip8
        Me.calcTotUnits.TabIndex = 13
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(51, 587)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(100, 25)
        Me.LabelControl2.TabIndex = 57
        Me.LabelControl2.Text = "Total Units"
        '
        'calcReInvestAmt
        '
        Me.calcReInvestAmt.Location = New System.Drawing.Point(333, 670)
        Me.calcReInvestAmt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcReInvestAmt.Name = "calcReInvestAmt"
        Me.calcReInvestAmt.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcReInvestAmt.Properties.Appearance.Options.UseBackColor = True
        Me.calcReInvestAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcReInvestAmt.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcReInvestAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcReInvestAmt.Size = New System.Drawing.Size(231, 40)
        ToolTipTitleItem9.Text = "Reinvestment Amount"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Please Enter Reinvestment Amount"
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.calcReInvestAmt.SuperTip = SuperToolTip9
        Me.calcReInvestAmt.TabIndex = 15
        '
        'calcForTaxation
        '
        Me.calcForTaxation.Location = New System.Drawing.Point(1173, 213)
        Me.calcForTaxation.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcForTaxation.Name = "calcForTaxation"
        Me.calcForTaxation.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcForTaxation.Properties.Appearance.Options.UseBackColor = True
        Me.calcForTaxation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcForTaxation.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcForTaxation.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcForTaxation.Size = New System.Drawing.Size(237, 40)
        ToolTipTitleItem10.Text = "Foreign Taxation"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Please Enter Foreign Taxation Amount"
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        Me.calcForTaxation.SuperTip = SuperToolTip10
        Me.calcForTaxation.TabIndex = 21
        '
        'lblForTaxation
        '
        Me.lblForTaxation.Location = New System.Drawing.Point(902, 220)
        Me.lblForTaxation.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblForTaxation.Name = "lblForTaxation"
        Me.lblForTaxation.Size = New System.Drawing.Size(156, 25)
        Me.lblForTaxation.TabIndex = 54
        Me.lblForTaxation.Text = "Foreign Taxation"
        '
        'calcLocTaxation
        '
        Me.calcLocTaxation.Location = New System.Drawing.Point(1173, 168)
        Me.calcLocTaxation.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcLocTaxation.Name = "calcLocTaxation"
        Me.calcLocTaxation.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcLocTaxation.Properties.Appearance.Options.UseBackColor = True
        Me.calcLocTaxation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcLocTaxation.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcLocTaxation.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcLocTaxation.Size = New System.Drawing.Size(237, 40)
        ToolTipTitleItem11.Text = "Local Taxation"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Please Enter Local Taxation Amount"
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        SuperToolTip11.Items.Add(ToolTipItem11)
        Me.calcLocTaxation.SuperTip = SuperToolTip11
        Me.calcLocTaxation.TabIndex = 20
        '
        'lblLocTaxation
        '
        Me.lblLocTaxation.Location = New System.Drawing.Point(902, 175)
        Me.lblLocTaxation.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblLocTaxation.Name = "lblLocTaxation"
        Me.lblLocTaxation.Size = New System.Drawing.Size(133, 25)
        Me.lblLocTaxation.TabIndex = 52
        Me.lblLocTaxation.Text = "Local Taxation"
        '
        'calcNetDist
        '
        Me.calcNetDist.Enabled = False
        Me.calcNetDist.Location = New System.Drawing.Point(1173, 579)
        Me.calcNetDist.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcNetDist.Name = "calcNetDist"
        Me.calcNetDist.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcNetDist.Properties.Appearance.Options.UseBackColor = True
        Me.calcNetDist.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcNetDist.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcNetDist.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcNetDist.Size = New System.Drawing.Size(237, 40)
        ToolTipTitleItem12.Text = "Net Distribution Amount"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "Net Distribution Amount" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        SuperToolTip12.Items.Add(ToolTipItem12)
        Me.calcNetDist.SuperTip = SuperToolTip12
        Me.calcNetDist.TabIndex = 29
        '
        'lblNetDist
        '
        Me.lblNetDist.Location = New System.Drawing.Point(902, 586)
        Me.lblNetDist.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblNetDist.Name = "lblNetDist"
        Me.lblNetDist.Size = New System.Drawing.Size(146, 25)
        Me.lblNetDist.TabIndex = 50
        Me.lblNetDist.Text = "Net Distribution"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.btnHolDetails)
        Me.Panel4.Controls.Add(Me.btnSave)
        Me.Panel4.Controls.Add(Me.btnReset)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 906)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1882, 94)
        Me.Panel4.TabIndex = 47
        '
        'btnHolDetails
        '
        Me.btnHolDetails.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnHolDetails.ImageOptions.Image = CType(resources.GetObject("btnHolDetails.ImageOptions.Image"), System.Drawing.Image)
        Me.btnHolDetails.Location = New System.Drawing.Point(1279, 0)
        Me.btnHolDetails.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.btnHolDetails.Name = "btnHolDetails"
        Me.btnHolDetails.Size = New System.Drawing.Size(225, 94)
        ToolTipTitleItem14.Text = "Holding Details"
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "Click Here to Check Account's Holding Units that Entitle for the Distribution"
        SuperToolTip14.Items.Add(ToolTipTitleItem14)
        SuperToolTip14.Items.Add(ToolTipItem14)
        Me.btnHolDetails.SuperTip = SuperToolTip14
        Me.btnHolDetails.TabIndex = 31
        Me.btnHolDetails.Text = "Holding Details"
        '
        'btnSave
        '
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSave.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.btnSave.Location = New System.Drawing.Point(1504, 0)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(189, 94)
        ToolTipTitleItem16.Text = "Save"
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Click Here to Save Event"
        SuperToolTip16.Items.Add(ToolTipTitleItem16)
        SuperToolTip16.Items.Add(ToolTipItem16)
        Me.btnSave.SuperTip = SuperToolTip16
        Me.btnSave.TabIndex = 32
        Me.btnSave.Text = "Save"
        '
        'btnReset
        '
        Me.btnReset.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnReset.ImageOptions.Image = My.Resources.Resources.Fendaren_Cancel
        Me.btnReset.Location = New System.Drawing.Point(1693, 0)
        Me.btnReset.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(189, 94)
        ToolTipTitleItem18.Text = "Reset"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Click to Reset the Screen"
        SuperToolTip18.Items.Add(ToolTipTitleItem18)
        SuperToolTip18.Items.Add(ToolTipItem18)
        Me.btnReset.SuperTip = SuperToolTip18
        Me.btnReset.TabIndex = 33
        Me.btnReset.Text = "Reset"
        '
        'chkReinvest
        '
        Me.chkReinvest.Location = New System.Drawing.Point(1592, 148)
        Me.chkReinvest.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.chkReinvest.Name = "chkReinvest"
        Me.chkReinvest.Properties.Caption = "Reinvest"
        Me.chkReinvest.Size = New System.Drawing.Size(221, 36)
        ToolTipTitleItem19.Text = "Reinvestment?"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Check here if reinvested"
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        Me.chkReinvest.SuperTip = SuperToolTip19
        Me.chkReinvest.TabIndex = 12
        Me.chkReinvest.Visible = False
        '
        'lblReinvestDate
        '
        Me.lblReinvestDate.Location = New System.Drawing.Point(51, 723)
        Me.lblReinvestDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblReinvestDate.Name = "lblReinvestDate"
        Me.lblReinvestDate.Size = New System.Drawing.Size(176, 25)
        Me.lblReinvestDate.TabIndex = 45
        Me.lblReinvestDate.Text = "Reinvestment Date"
        '
        'dtpReInvestDate
        '
        Me.dtpReInvestDate.EditValue = Nothing
        Me.dtpReInvestDate.Location = New System.Drawing.Point(333, 716)
        Me.dtpReInvestDate.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.dtpReInvestDate.Name = "dtpReInvestDate"
        Me.dtpReInvestDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpReInvestDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpReInvestDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpReInvestDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpReInvestDate.Size = New System.Drawing.Size(231, 40)
        ToolTipTitleItem20.Text = "Reinvestment Date"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Please Enter Reinvestment Date"
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        Me.dtpReInvestDate.SuperTip = SuperToolTip20
        Me.dtpReInvestDate.TabIndex = 16
        '
        'calcNonTaxInc
        '
        Me.calcNonTaxInc.Location = New System.Drawing.Point(1173, 304)
        Me.calcNonTaxInc.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcNonTaxInc.Name = "calcNonTaxInc"
        Me.calcNonTaxInc.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcNonTaxInc.Properties.Appearance.Options.UseBackColor = True
        Me.calcNonTaxInc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcNonTaxInc.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcNonTaxInc.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcNonTaxInc.Size = New System.Drawing.Size(237, 40)
        ToolTipTitleItem21.Text = "Non-taxable Income"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Please Enter Non-taxable Income Amount"
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        Me.calcNonTaxInc.SuperTip = SuperToolTip21
        Me.calcNonTaxInc.TabIndex = 23
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(902, 311)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(189, 25)
        Me.LabelControl7.TabIndex = 42
        Me.LabelControl7.Text = "Non-taxable Income"
        '
        'calcNonAllowExp
        '
        Me.calcNonAllowExp.Location = New System.Drawing.Point(1173, 258)
        Me.calcNonAllowExp.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcNonAllowExp.Name = "calcNonAllowExp"
        Me.calcNonAllowExp.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcNonAllowExp.Properties.Appearance.Options.UseBackColor = True
        Me.calcNonAllowExp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcNonAllowExp.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcNonAllowExp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcNonAllowExp.Size = New System.Drawing.Size(237, 40)
        ToolTipTitleItem22.Text = "Non-allowable Expenses"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Please Enter Non-allowable Expenses"
        SuperToolTip22.Items.Add(ToolTipTitleItem22)
        SuperToolTip22.Items.Add(ToolTipItem22)
        Me.calcNonAllowExp.SuperTip = SuperToolTip22
        Me.calcNonAllowExp.TabIndex = 22
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(902, 265)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(225, 25)
        Me.LabelControl6.TabIndex = 40
        Me.LabelControl6.Text = "Non-allowable Expenses"
        '
        'calcTaxIncome
        '
        Me.calcTaxIncome.Location = New System.Drawing.Point(1173, 77)
        Me.calcTaxIncome.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcTaxIncome.Name = "calcTaxIncome"
        Me.calcTaxIncome.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcTaxIncome.Properties.Appearance.Options.UseBackColor = True
        Me.calcTaxIncome.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcTaxIncome.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcTaxIncome.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcTaxIncome.Size = New System.Drawing.Size(237, 40)
        ToolTipTitleItem23.Text = "Taxable Income"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Please Enter Taxable Income Amount"
        SuperToolTip23.Items.Add(ToolTipTitleItem23)
        SuperToolTip23.Items.Add(ToolTipItem23)
        Me.calcTaxIncome.SuperTip = SuperToolTip23
        Me.calcTaxIncome.TabIndex = 18
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(902, 86)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(149, 25)
        Me.LabelControl5.TabIndex = 38
        Me.LabelControl5.Text = "Taxable Income"
        '
        'lblPayDate
        '
        Me.lblPayDate.Location = New System.Drawing.Point(51, 403)
        Me.lblPayDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblPayDate.Name = "lblPayDate"
        Me.lblPayDate.Size = New System.Drawing.Size(131, 25)
        Me.lblPayDate.TabIndex = 37
        Me.lblPayDate.Text = "Payment Date"
        '
        'dtpPayDate
        '
        Me.dtpPayDate.EditValue = Nothing
        Me.dtpPayDate.Location = New System.Drawing.Point(333, 396)
        Me.dtpPayDate.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpPayDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpPayDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpPayDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpPayDate.Size = New System.Drawing.Size(231, 40)
        ToolTipTitleItem24.Text = "Payment Date"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Please Enter Payment Date"
        SuperToolTip24.Items.Add(ToolTipTitleItem24)
        SuperToolTip24.Items.Add(ToolTipItem24)
        Me.dtpPayDate.SuperTip = SuperToolTip24
        Me.dtpPayDate.TabIndex = 9
        '
        'txtDistNo
        '
        Me.txtDistNo.Location = New System.Drawing.Point(333, 258)
        Me.txtDistNo.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtDistNo.Name = "txtDistNo"
        Me.txtDistNo.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDistNo.Properties.Appearance.Options.UseBackColor = True
        Me.txtDistNo.Size = New System.Drawing.Size(231, 40)
        ToolTipTitleItem25.Text = "Distributio No."
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Please Enter Distribution No."
        SuperToolTip25.Items.Add(ToolTipTitleItem25)
        SuperToolTip25.Items.Add(ToolTipItem25)
        Me.txtDistNo.SuperTip = SuperToolTip25
        Me.txtDistNo.TabIndex = 6
        txtDistNo_ConditionValidationRule.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        txtDistNo_ConditionValidationRule.ErrorText = "Please enter Distribution No."
        Me.DxValidationEvent.SetValidationRule(Me.txtDistNo, txtDistNo_ConditionValidationRule)
        '
        'lblDistNo
        '
        Me.lblDistNo.Location = New System.Drawing.Point(51, 265)
        Me.lblDistNo.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblDistNo.Name = "lblDistNo"
        Me.lblDistNo.Size = New System.Drawing.Size(145, 25)
        Me.lblDistNo.TabIndex = 34
        Me.lblDistNo.Text = "Distribution No."
        '
        'lblDistType
        '
        Me.lblDistType.Location = New System.Drawing.Point(51, 220)
        Me.lblDistType.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblDistType.Name = "lblDistType"
        Me.lblDistType.Size = New System.Drawing.Size(159, 25)
        Me.lblDistType.TabIndex = 32
        Me.lblDistType.Text = "Distribution Type"
        '
        'chkNewEvent
        '
        Me.chkNewEvent.Location = New System.Drawing.Point(590, 72)
        Me.chkNewEvent.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.chkNewEvent.Name = "chkNewEvent"
        Me.chkNewEvent.Properties.Caption = "New Event"
        Me.chkNewEvent.Size = New System.Drawing.Size(221, 36)
        ToolTipTitleItem26.Text = "New Event"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Check here for new distribution event"
        SuperToolTip26.Items.Add(ToolTipTitleItem26)
        SuperToolTip26.Items.Add(ToolTipItem26)
        Me.chkNewEvent.SuperTip = SuperToolTip26
        Me.chkNewEvent.TabIndex = 2
        '
        'calcTaxRate
        '
        Me.calcTaxRate.Location = New System.Drawing.Point(1173, 123)
        Me.calcTaxRate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcTaxRate.Name = "calcTaxRate"
        Me.calcTaxRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcTaxRate.Properties.Appearance.Options.UseBackColor = True
        Me.calcTaxRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcTaxRate.Properties.DisplayFormat.FormatString = "#,##0.00%;(#,##0.00)%;0.00%"
        Me.calcTaxRate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcTaxRate.Size = New System.Drawing.Size(237, 40)
        ToolTipTitleItem27.Text = "Tax Rate"
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Please Enter Tax Rate"
        SuperToolTip27.Items.Add(ToolTipTitleItem27)
        SuperToolTip27.Items.Add(ToolTipItem27)
        Me.calcTaxRate.SuperTip = SuperToolTip27
        Me.calcTaxRate.TabIndex = 19
        '
        'txtEventID
        '
        Me.txtEventID.Enabled = False
        Me.txtEventID.Location = New System.Drawing.Point(333, 77)
        Me.txtEventID.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtEventID.Name = "txtEventID"
        Me.txtEventID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtEventID.Properties.Appearance.Options.UseBackColor = True
        Me.txtEventID.Size = New System.Drawing.Size(231, 40)
        ToolTipTitleItem28.Text = "Event ID"
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = "Event's ID"
        SuperToolTip28.Items.Add(ToolTipTitleItem28)
        SuperToolTip28.Items.Add(ToolTipItem28)
        Me.txtEventID.SuperTip = SuperToolTip28
        Me.txtEventID.TabIndex = 1
        '
        'calcDistPerUnit
        '
        Me.calcDistPerUnit.Location = New System.Drawing.Point(333, 534)
        Me.calcDistPerUnit.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcDistPerUnit.Name = "calcDistPerUnit"
        Me.calcDistPerUnit.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcDistPerUnit.Properties.Appearance.Options.UseBackColor = True
        Me.calcDistPerUnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcDistPerUnit.Properties.DisplayFormat.FormatString = "#,##0.000000;(#,##0.000000);0.000000"
        Me.calcDistPerUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcDistPerUnit.Size = New System.Drawing.Size(231, 40)
        ToolTipTitleItem29.Text = "Distribution Per Unit (Net Distribution)"
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "Please Enter Distribution Per Unit (Net Distribution)"
        SuperToolTip29.Items.Add(ToolTipTitleItem29)
        SuperToolTip29.Items.Add(ToolTipItem29)
        Me.calcDistPerUnit.SuperTip = SuperToolTip29
        Me.calcDistPerUnit.TabIndex = 12
        calcDistPerUnit_ConditionValidationRule.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.NotEquals
        calcDistPerUnit_ConditionValidationRule.ErrorText = "Distribution Per Unit Cannot be Zero"
        calcDistPerUnit_ConditionValidationRule.Value1 = "0"
        Me.DxValidationEvent.SetValidationRule(Me.calcDistPerUnit, calcDistPerUnit_ConditionValidationRule)
        '
        'txtStatus
        '
        Me.txtStatus.Enabled = False
        Me.txtStatus.Location = New System.Drawing.Point(1173, 625)
        Me.txtStatus.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtStatus.Properties.Appearance.Options.UseBackColor = True
        Me.txtStatus.Size = New System.Drawing.Size(237, 40)
        ToolTipTitleItem30.Text = "Status"
        ToolTipItem30.LeftIndent = 6
        ToolTipItem30.Text = "Distribution Event's Status"
        SuperToolTip30.Items.Add(ToolTipTitleItem30)
        SuperToolTip30.Items.Add(ToolTipItem30)
        Me.txtStatus.SuperTip = SuperToolTip30
        Me.txtStatus.TabIndex = 30
        '
        'calcNewUnitPrice
        '
        Me.calcNewUnitPrice.Location = New System.Drawing.Point(333, 764)
        Me.calcNewUnitPrice.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcNewUnitPrice.Name = "calcNewUnitPrice"
        Me.calcNewUnitPrice.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcNewUnitPrice.Properties.Appearance.Options.UseBackColor = True
        Me.calcNewUnitPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcNewUnitPrice.Properties.DisplayFormat.FormatString = "#,##0.000000;(#,##0.000000);0.000000"
        Me.calcNewUnitPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcNewUnitPrice.Size = New System.Drawing.Size(231, 40)
        ToolTipTitleItem31.Text = "New Unit Price (Price Ex-Distribution)"
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "Please Enter New Unit Price"
        SuperToolTip31.Items.Add(ToolTipTitleItem31)
        SuperToolTip31.Items.Add(ToolTipItem31)
        Me.calcNewUnitPrice.SuperTip = SuperToolTip31
        Me.calcNewUnitPrice.TabIndex = 17
        '
        'calcNAVBeforeDist
        '
        Me.calcNAVBeforeDist.Location = New System.Drawing.Point(333, 442)
        Me.calcNAVBeforeDist.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcNAVBeforeDist.Name = "calcNAVBeforeDist"
        Me.calcNAVBeforeDist.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcNAVBeforeDist.Properties.Appearance.Options.UseBackColor = True
        Me.calcNAVBeforeDist.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcNAVBeforeDist.Properties.DisplayFormat.FormatString = "#,##0.000000;(#,##0.000000);0.000000"
        Me.calcNAVBeforeDist.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcNAVBeforeDist.Size = New System.Drawing.Size(231, 40)
        ToolTipTitleItem32.Text = "NAV Before Distribution (Price Cum-Distribution)"
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Please Enter NAV Before Distribution"
        SuperToolTip32.Items.Add(ToolTipTitleItem32)
        SuperToolTip32.Items.Add(ToolTipItem32)
        Me.calcNAVBeforeDist.SuperTip = SuperToolTip32
        Me.calcNAVBeforeDist.TabIndex = 10
        '
        'calcTotDist
        '
        Me.calcTotDist.Enabled = False
        Me.calcTotDist.Location = New System.Drawing.Point(1173, 396)
        Me.calcTotDist.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcTotDist.Name = "calcTotDist"
        Me.calcTotDist.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcTotDist.Properties.Appearance.Options.UseBackColor = True
        Me.calcTotDist.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcTotDist.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcTotDist.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcTotDist.Size = New System.Drawing.Size(237, 40)
        ToolTipTitleItem33.Text = "Total Distribution"
        ToolTipItem33.LeftIndent = 6
        ToolTipItem33.Text = "Please Enter Total Distribution Amount"
        SuperToolTip33.Items.Add(ToolTipTitleItem33)
        SuperToolTip33.Items.Add(ToolTipItem33)
        Me.calcTotDist.SuperTip = SuperToolTip33
        Me.calcTotDist.TabIndex = 25
        '
        'calcDivEqualization
        '
        Me.calcDivEqualization.Location = New System.Drawing.Point(1173, 350)
        Me.calcDivEqualization.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.calcDivEqualization.Name = "calcDivEqualization"
        Me.calcDivEqualization.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcDivEqualization.Properties.Appearance.Options.UseBackColor = True
        Me.calcDivEqualization.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcDivEqualization.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcDivEqualization.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcDivEqualization.Size = New System.Drawing.Size(237, 40)
        ToolTipTitleItem34.Text = "Dividend Equalisation"
        ToolTipItem34.LeftIndent = 6
        ToolTipItem34.Text = "Please Enter Dividend Equalisation"
        SuperToolTip34.Items.Add(ToolTipTitleItem34)
        SuperToolTip34.Items.Add(ToolTipItem34)
        Me.calcDivEqualization.SuperTip = SuperToolTip34
        Me.calcDivEqualization.TabIndex = 24
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(333, 168)
        Me.txtDescription.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDescription.Properties.Appearance.Options.UseBackColor = True
        Me.txtDescription.Size = New System.Drawing.Size(506, 40)
        ToolTipTitleItem35.Text = "Event Description"
        ToolTipItem35.LeftIndent = 6
        ToolTipItem35.Text = "Please Enter Event Description"
        SuperToolTip35.Items.Add(ToolTipTitleItem35)
        SuperToolTip35.Items.Add(ToolTipItem35)
        Me.txtDescription.SuperTip = SuperToolTip35
        Me.txtDescription.TabIndex = 4
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(902, 632)
        Me.lblStatus.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(58, 25)
        Me.lblStatus.TabIndex = 19
        Me.lblStatus.Text = "Status"
        '
        'lblNewUnitPrice
        '
        Me.lblNewUnitPrice.Location = New System.Drawing.Point(51, 771)
        Me.lblNewUnitPrice.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblNewUnitPrice.Name = "lblNewUnitPrice"
        Me.lblNewUnitPrice.Size = New System.Drawing.Size(190, 25)
        ToolTipTitleItem36.Text = "Reinvestment Price (New Unit Price)"
        ToolTipItem36.LeftIndent = 6
        ToolTipItem36.Text = "Please Enter Reinvestment Price (New Unit Price)"
        SuperToolTip36.Items.Add(ToolTipTitleItem36)
        SuperToolTip36.Items.Add(ToolTipItem36)
        Me.lblNewUnitPrice.SuperTip = SuperToolTip36
        Me.lblNewUnitPrice.TabIndex = 18
        Me.lblNewUnitPrice.Text = "Reinvestment Price*"
        '
        'lblNAVBeforeDist
        '
        Me.lblNAVBeforeDist.Location = New System.Drawing.Point(51, 449)
        Me.lblNAVBeforeDist.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblNAVBeforeDist.Name = "lblNAVBeforeDist"
        Me.lblNAVBeforeDist.Size = New System.Drawing.Size(228, 25)
        Me.lblNAVBeforeDist.TabIndex = 17
        Me.lblNAVBeforeDist.Text = "Price Before Distribution"
        '
        'lblTotDistribution
        '
        Me.lblTotDistribution.Location = New System.Drawing.Point(902, 403)
        Me.lblTotDistribution.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblTotDistribution.Name = "lblTotDistribution"
        Me.lblTotDistribution.Size = New System.Drawing.Size(160, 25)
        Me.lblTotDistribution.TabIndex = 16
        Me.lblTotDistribution.Text = "Total Distribution"
        '
        'lblDivEqualisation
        '
        Me.lblDivEqualisation.Location = New System.Drawing.Point(902, 357)
        Me.lblDivEqualisation.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblDivEqualisation.Name = "lblDivEqualisation"
        Me.lblDivEqualisation.Size = New System.Drawing.Size(200, 25)
        Me.lblDivEqualisation.TabIndex = 15
        Me.lblDivEqualisation.Text = "Dividend Equalisation"
        '
        'lblTaxRate
        '
        Me.lblTaxRate.Location = New System.Drawing.Point(902, 130)
        Me.lblTaxRate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblTaxRate.Name = "lblTaxRate"
        Me.lblTaxRate.Size = New System.Drawing.Size(82, 25)
        Me.lblTaxRate.TabIndex = 14
        Me.lblTaxRate.Text = "Tax Rate"
        '
        'lblExDate
        '
        Me.lblExDate.Location = New System.Drawing.Point(51, 311)
        Me.lblExDate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblExDate.Name = "lblExDate"
        Me.lblExDate.Size = New System.Drawing.Size(157, 25)
        Me.lblExDate.TabIndex = 13
        Me.lblExDate.Text = "Entitlement Date"
        '
        'lblFundCode
        '
        Me.lblFundCode.Location = New System.Drawing.Point(51, 130)
        Me.lblFundCode.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblFundCode.Name = "lblFundCode"
        Me.lblFundCode.Size = New System.Drawing.Size(101, 25)
        Me.lblFundCode.TabIndex = 12
        Me.lblFundCode.Text = "Fund Code"
        '
        'lblEventID
        '
        Me.lblEventID.Location = New System.Drawing.Point(51, 84)
        Me.lblEventID.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblEventID.Name = "lblEventID"
        Me.lblEventID.Size = New System.Drawing.Size(81, 25)
        Me.lblEventID.TabIndex = 11
        Me.lblEventID.Text = "Event ID"
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(51, 175)
        Me.lblDescription.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(104, 25)
        Me.lblDescription.TabIndex = 1
        Me.lblDescription.Text = "Description"
        '
        'lblDistributionPerUnit
        '
        Me.lblDistributionPerUnit.Location = New System.Drawing.Point(51, 541)
        Me.lblDistributionPerUnit.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.lblDistributionPerUnit.Name = "lblDistributionPerUnit"
        Me.lblDistributionPerUnit.Size = New System.Drawing.Size(245, 25)
        Me.lblDistributionPerUnit.TabIndex = 10
        Me.lblDistributionPerUnit.Text = "Distribution Per Unit (Net)"
        '
        'cmbFundCode
        '
        Me.cmbFundCode.Location = New System.Drawing.Point(333, 123)
        Me.cmbFundCode.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cmbFundCode.Name = "cmbFundCode"
        Me.cmbFundCode.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.cmbFundCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFundCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbFundCode.Properties.DropDownRows = 8
        Me.cmbFundCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFundCode.Properties.HotTrackItems = False
        Me.cmbFundCode.Properties.NullText = ""
        Me.cmbFundCode.Properties.PopupWidth = 699
        Me.cmbFundCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoFilter
        Me.cmbFundCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFundCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFundCode.Size = New System.Drawing.Size(231, 40)
        ToolTipTitleItem37.Text = "Fund Code"
        ToolTipItem37.LeftIndent = 6
        ToolTipItem37.Text = "Please Enter Fund Code"
        SuperToolTip37.Items.Add(ToolTipTitleItem37)
        SuperToolTip37.Items.Add(ToolTipItem37)
        Me.cmbFundCode.SuperTip = SuperToolTip37
        Me.cmbFundCode.TabIndex = 3
        cmbFundCode_ConditionValidationRule.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        cmbFundCode_ConditionValidationRule.ErrorText = "Please Enter Fund Code"
        Me.DxValidationEvent.SetValidationRule(Me.cmbFundCode, cmbFundCode_ConditionValidationRule)
        '
        'dtpExDate
        '
        Me.dtpExDate.EditValue = Nothing
        Me.dtpExDate.Location = New System.Drawing.Point(333, 350)
        Me.dtpExDate.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.dtpExDate.Name = "dtpExDate"
        Me.dtpExDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpExDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpExDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpExDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpExDate.Size = New System.Drawing.Size(231, 40)
        ToolTipTitleItem38.Text = "Ex Date"
        ToolTipItem38.LeftIndent = 6
        ToolTipItem38.Text = "Please Enter Ex Date"
        SuperToolTip38.Items.Add(ToolTipTitleItem38)
        SuperToolTip38.Items.Add(ToolTipItem38)
        Me.dtpExDate.SuperTip = SuperToolTip38
        Me.dtpExDate.TabIndex = 8
        '
        'xtcEvent
        '
        Me.xtcEvent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtcEvent.Location = New System.Drawing.Point(0, 102)
        Me.xtcEvent.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.xtcEvent.Name = "xtcEvent"
        Me.xtcEvent.SelectedTabPage = Me.xtpDeclareEvent
        Me.xtcEvent.Size = New System.Drawing.Size(1886, 1045)
        Me.xtcEvent.TabIndex = 32
        Me.xtcEvent.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpDeclareEvent, Me.xtpGenEvent})
        '
        'xtpDeclareEvent
        '
        Me.xtpDeclareEvent.Controls.Add(Me.Panel1)
        Me.xtpDeclareEvent.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.xtpDeclareEvent.Name = "xtpDeclareEvent"
        Me.xtpDeclareEvent.Size = New System.Drawing.Size(1882, 1000)
        Me.xtpDeclareEvent.Text = "Event Declaration"
        '
        'xtpGenEvent
        '
        Me.xtpGenEvent.Controls.Add(Me.Panel3)
        Me.xtpGenEvent.Controls.Add(Me.Panel2)
        Me.xtpGenEvent.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.xtpGenEvent.Name = "xtpGenEvent"
        Me.xtpGenEvent.Size = New System.Drawing.Size(1882, 1000)
        Me.xtpGenEvent.Text = "Process Income Distribution"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.grpIncDistList)
        Me.Panel3.Controls.Add(Me.GroupControl1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 152)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1882, 848)
        Me.Panel3.TabIndex = 3
        '
        'grpIncDistList
        '
        Me.grpIncDistList.Controls.Add(Me.gcGenIncDist)
        Me.grpIncDistList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpIncDistList.Location = New System.Drawing.Point(0, 0)
        Me.grpIncDistList.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.grpIncDistList.Name = "grpIncDistList"
        Me.grpIncDistList.Size = New System.Drawing.Size(1404, 848)
        Me.grpIncDistList.TabIndex = 2
        Me.grpIncDistList.Text = "Event List"
        '
        'gcGenIncDist
        '
        Me.gcGenIncDist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcGenIncDist.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.gcGenIncDist.Location = New System.Drawing.Point(3, 45)
        Me.gcGenIncDist.MainView = Me.gvGenIncDist
        Me.gcGenIncDist.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.gcGenIncDist.Name = "gcGenIncDist"
        Me.gcGenIncDist.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RPGenIncDistProgress})
        Me.gcGenIncDist.Size = New System.Drawing.Size(1398, 800)
        Me.gcGenIncDist.TabIndex = 1
        Me.gcGenIncDist.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGenIncDist})
        '
        'gvGenIncDist
        '
        Me.gvGenIncDist.Appearance.EvenRow.BackColor = System.Drawing.Color.LightCyan
        Me.gvGenIncDist.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvGenIncDist.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gccSelect, Me.gccEventID, Me.gccFundCode, Me.gccDescription, Me.gccStatus, Me.gccStatusDesc, Me.gccDistType, Me.gccDistNo, Me.gccEntitlementDate, Me.gccExDate, Me.gccPaymentDate, Me.gccGDistPerUnit, Me.gccDistPerUnit, Me.gccTotalUnits, Me.gccTotDist, Me.gccTaxIncome, Me.gccTaxRate, Me.gccLocalTaxation, Me.gccForTaxation, Me.gccNonAllowExp, Me.gccNonTaxableInc, Me.gccDivEqualization, Me.gccNetDistAmount, Me.gccWTHTaxRate, Me.gccNAVBeforeDist, Me.gccNewUnitPrice, Me.gccReinvestDate, Me.gccReinvestUnit, Me.gccReinvestAmt, Me.gcTotalExecuted, Me.gccTotalRecords, Me.gccWTHTaxAmt, Me.gccWTHTaxUnit})
        Me.gvGenIncDist.DetailHeight = 673
        Me.gvGenIncDist.FixedLineWidth = 3
        GridFormatRule1.Column = Me.gccStatus
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.Red
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Expression = "[Status] = 'REC'"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        GridFormatRule2.Column = Me.gccStatusDesc
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleExpression2.Appearance.BackColor = System.Drawing.Color.Red
        FormatConditionRuleExpression2.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression2.Expression = "[Status] = 'REC'"
        GridFormatRule2.Rule = FormatConditionRuleExpression2
        GridFormatRule3.ApplyToRow = True
        GridFormatRule3.Column = Me.gccStatus
        GridFormatRule3.Name = "Format2"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.Lime
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "Y"
        GridFormatRule3.Rule = FormatConditionRuleValue1
        Me.gvGenIncDist.FormatRules.Add(GridFormatRule1)
        Me.gvGenIncDist.FormatRules.Add(GridFormatRule2)
        Me.gvGenIncDist.FormatRules.Add(GridFormatRule3)
        Me.gvGenIncDist.GridControl = Me.gcGenIncDist
        Me.gvGenIncDist.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.None, "", Nothing, "")})
        Me.gvGenIncDist.Name = "gvGenIncDist"
        Me.gvGenIncDist.OptionsCustomization.AllowGroup = False
        Me.gvGenIncDist.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvGenIncDist.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.gvGenIncDist.OptionsView.ColumnAutoWidth = False
        Me.gvGenIncDist.OptionsView.ShowGroupPanel = False
        '
        'gccSelect
        '
        Me.gccSelect.Caption = "Select"
        Me.gccSelect.FieldName = "Select"
        Me.gccSelect.MinWidth = 39
        Me.gccSelect.Name = "gccSelect"
        Me.gccSelect.Visible = True
        Me.gccSelect.VisibleIndex = 0
        Me.gccSelect.Width = 149
        '
        'gccEventID
        '
        Me.gccEventID.Caption = "Event ID"
        Me.gccEventID.FieldName = "qEventID"
        Me.gccEventID.MinWidth = 39
        Me.gccEventID.Name = "gccEventID"
        Me.gccEventID.OptionsColumn.AllowEdit = False
        Me.gccEventID.OptionsColumn.ReadOnly = True
        Me.gccEventID.Visible = True
        Me.gccEventID.VisibleIndex = 1
        Me.gccEventID.Width = 149
        '
        'gccFundCode
        '
        Me.gccFundCode.Caption = "Fund Code"
        Me.gccFundCode.FieldName = "qFundCode"
        Me.gccFundCode.MinWidth = 39
        Me.gccFundCode.Name = "gccFundCode"
        Me.gccFundCode.OptionsColumn.AllowEdit = False
        Me.gccFundCode.OptionsColumn.ReadOnly = True
        Me.gccFundCode.Visible = True
        Me.gccFundCode.VisibleIndex = 2
        Me.gccFundCode.Width = 149
        '
        'gccDescription
        '
        Me.gccDescription.Caption = "Description"
        Me.gccDescription.FieldName = "Description"
        Me.gccDescription.MinWidth = 39
        Me.gccDescription.Name = "gccDescription"
        Me.gccDescription.OptionsColumn.AllowEdit = False
        Me.gccDescription.OptionsColumn.ReadOnly = True
        Me.gccDescription.Visible = True
        Me.gccDescription.VisibleIndex = 5
        Me.gccDescription.Width = 149
        '
        'gccDistType
        '
        Me.gccDistType.Caption = "Dist. Type"
        Me.gccDistType.FieldName = "DistType"
        Me.gccDistType.MinWidth = 39
        Me.gccDistType.Name = "gccDistType"
        Me.gccDistType.OptionsColumn.AllowEdit = False
        Me.gccDistType.OptionsColumn.ReadOnly = True
        Me.gccDistType.Visible = True
        Me.gccDistType.VisibleIndex = 6
        Me.gccDistType.Width = 149
        '
        'gccDistNo
        '
        Me.gccDistNo.Caption = "Dist. No"
        Me.gccDistNo.FieldName = "DistNo"
        Me.gccDistNo.MinWidth = 39
        Me.gccDistNo.Name = "gccDistNo"
        Me.gccDistNo.OptionsColumn.AllowEdit = False
        Me.gccDistNo.OptionsColumn.ReadOnly = True
        Me.gccDistNo.Visible = True
        Me.gccDistNo.VisibleIndex = 7
        Me.gccDistNo.Width = 149
        '
        'gccEntitlementDate
        '
        Me.gccEntitlementDate.Caption = "Entitlement Date"
        Me.gccEntitlementDate.FieldName = "EntitlementDate"
        Me.gccEntitlementDate.MinWidth = 43
        Me.gccEntitlementDate.Name = "gccEntitlementDate"
        Me.gccEntitlementDate.OptionsColumn.AllowEdit = False
        Me.gccEntitlementDate.OptionsColumn.ReadOnly = True
        Me.gccEntitlementDate.Visible = True
        Me.gccEntitlementDate.VisibleIndex = 8
        Me.gccEntitlementDate.Width = 161
        '
        'gccExDate
        '
        Me.gccExDate.Caption = "Ex Date"
        Me.gccExDate.FieldName = "ExDate"
        Me.gccExDate.MinWidth = 39
        Me.gccExDate.Name = "gccExDate"
        Me.gccExDate.OptionsColumn.AllowEdit = False
        Me.gccExDate.OptionsColumn.ReadOnly = True
        Me.gccExDate.Visible = True
        Me.gccExDate.VisibleIndex = 9
        Me.gccExDate.Width = 149
        '
        'gccPaymentDate
        '
        Me.gccPaymentDate.Caption = "Payment Date"
        Me.gccPaymentDate.FieldName = "PaymentDate"
        Me.gccPaymentDate.MinWidth = 39
        Me.gccPaymentDate.Name = "gccPaymentDate"
        Me.gccPaymentDate.OptionsColumn.AllowEdit = False
        Me.gccPaymentDate.OptionsColumn.ReadOnly = True
        Me.gccPaymentDate.Visible = True
        Me.gccPaymentDate.VisibleIndex = 10
        Me.gccPaymentDate.Width = 149
        '
        'gccGDistPerUnit
        '
        Me.gccGDistPerUnit.Caption = "Gross Dist. Per Unit"
        Me.gccGDistPerUnit.DisplayFormat.FormatString = "#,##0.000000;(#,##0.000000);0.000000"
        Me.gccGDistPerUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccGDistPerUnit.FieldName = "GrossDistPerUnit"
        Me.gccGDistPerUnit.MinWidth = 43
        Me.gccGDistPerUnit.Name = "gccGDistPerUnit"
        Me.gccGDistPerUnit.OptionsColumn.AllowEdit = False
        Me.gccGDistPerUnit.OptionsColumn.ReadOnly = True
        Me.gccGDistPerUnit.Visible = True
        Me.gccGDistPerUnit.VisibleIndex = 11
        Me.gccGDistPerUnit.Width = 161
        '
        'gccDistPerUnit
        '
        Me.gccDistPerUnit.Caption = "Dist. Per Unit"
        Me.gccDistPerUnit.DisplayFormat.FormatString = "#,##0.000000;(#,##0.000000);0.000000"
        Me.gccDistPerUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccDistPerUnit.FieldName = "DistributionPerUnit"
        Me.gccDistPerUnit.MinWidth = 39
        Me.gccDistPerUnit.Name = "gccDistPerUnit"
        Me.gccDistPerUnit.OptionsColumn.AllowEdit = False
        Me.gccDistPerUnit.OptionsColumn.ReadOnly = True
        Me.gccDistPerUnit.Visible = True
        Me.gccDistPerUnit.VisibleIndex = 12
        Me.gccDistPerUnit.Width = 149
        '
        'gccTotalUnits
        '
        Me.gccTotalUnits.Caption = "Total Units"
        Me.gccTotalUnits.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccTotalUnits.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccTotalUnits.FieldName = "TotalUnits"
        Me.gccTotalUnits.MinWidth = 39
        Me.gccTotalUnits.Name = "gccTotalUnits"
        Me.gccTotalUnits.OptionsColumn.AllowEdit = False
        Me.gccTotalUnits.OptionsColumn.ReadOnly = True
        Me.gccTotalUnits.Visible = True
        Me.gccTotalUnits.VisibleIndex = 13
        Me.gccTotalUnits.Width = 149
        '
        'gccTotDist
        '
        Me.gccTotDist.Caption = "Total Dist."
        Me.gccTotDist.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccTotDist.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccTotDist.FieldName = "TotalDistribution"
        Me.gccTotDist.MinWidth = 39
        Me.gccTotDist.Name = "gccTotDist"
        Me.gccTotDist.OptionsColumn.AllowEdit = False
        Me.gccTotDist.OptionsColumn.ReadOnly = True
        Me.gccTotDist.Visible = True
        Me.gccTotDist.VisibleIndex = 14
        Me.gccTotDist.Width = 149
        '
        'gccTaxIncome
        '
        Me.gccTaxIncome.Caption = "Taxable Income"
        Me.gccTaxIncome.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccTaxIncome.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccTaxIncome.FieldName = "TaxableIncome"
        Me.gccTaxIncome.MinWidth = 39
        Me.gccTaxIncome.Name = "gccTaxIncome"
        Me.gccTaxIncome.OptionsColumn.AllowEdit = False
        Me.gccTaxIncome.OptionsColumn.ReadOnly = True
        Me.gccTaxIncome.Visible = True
        Me.gccTaxIncome.VisibleIndex = 15
        Me.gccTaxIncome.Width = 149
        '
        'gccTaxRate
        '
        Me.gccTaxRate.Caption = "Tax Rate"
        Me.gccTaxRate.DisplayFormat.FormatString = "#,##0.00%;(#,##0.00)%;0.00%"
        Me.gccTaxRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccTaxRate.FieldName = "TaxRate"
        Me.gccTaxRate.MinWidth = 39
        Me.gccTaxRate.Name = "gccTaxRate"
        Me.gccTaxRate.OptionsColumn.AllowEdit = False
        Me.gccTaxRate.OptionsColumn.ReadOnly = True
        Me.gccTaxRate.Visible = True
        Me.gccTaxRate.VisibleIndex = 16
        Me.gccTaxRate.Width = 149
        '
        'gccLocalTaxation
        '
        Me.gccLocalTaxation.Caption = "Local Taxation"
        Me.gccLocalTaxation.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccLocalTaxation.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccLocalTaxation.FieldName = "LocalTaxation"
        Me.gccLocalTaxation.MinWidth = 39
        Me.gccLocalTaxation.Name = "gccLocalTaxation"
        Me.gccLocalTaxation.OptionsColumn.AllowEdit = False
        Me.gccLocalTaxation.OptionsColumn.ReadOnly = True
        Me.gccLocalTaxation.Visible = True
        Me.gccLocalTaxation.VisibleIndex = 17
        Me.gccLocalTaxation.Width = 149
        '
        'gccForTaxation
        '
        Me.gccForTaxation.Caption = "Foreign Taxation"
        Me.gccForTaxation.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccForTaxation.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccForTaxation.FieldName = "ForeignTaxation"
        Me.gccForTaxation.MinWidth = 39
        Me.gccForTaxation.Name = "gccForTaxation"
        Me.gccForTaxation.Visible = True
        Me.gccForTaxation.VisibleIndex = 18
        Me.gccForTaxation.Width = 149
        '
        'gccNonAllowExp
        '
        Me.gccNonAllowExp.Caption = "Non-allowable Expenses"
        Me.gccNonAllowExp.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccNonAllowExp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccNonAllowExp.FieldName = "NonAllowableExp"
        Me.gccNonAllowExp.MinWidth = 39
        Me.gccNonAllowExp.Name = "gccNonAllowExp"
        Me.gccNonAllowExp.OptionsColumn.AllowEdit = False
        Me.gccNonAllowExp.OptionsColumn.ReadOnly = True
        Me.gccNonAllowExp.Visible = True
        Me.gccNonAllowExp.VisibleIndex = 19
        Me.gccNonAllowExp.Width = 149
        '
        'gccNonTaxableInc
        '
        Me.gccNonTaxableInc.Caption = "Non-taxable Income"
        Me.gccNonTaxableInc.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccNonTaxableInc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccNonTaxableInc.FieldName = "NonTaxableInc"
        Me.gccNonTaxableInc.MinWidth = 39
        Me.gccNonTaxableInc.Name = "gccNonTaxableInc"
        Me.gccNonTaxableInc.OptionsColumn.AllowEdit = False
        Me.gccNonTaxableInc.OptionsColumn.ReadOnly = True
        Me.gccNonTaxableInc.Visible = True
        Me.gccNonTaxableInc.VisibleIndex = 20
        Me.gccNonTaxableInc.Width = 149
        '
        'gccDivEqualization
        '
        Me.gccDivEqualization.Caption = "Div. Equalization"
        Me.gccDivEqualization.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccDivEqualization.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccDivEqualization.FieldName = "DividendEqualization"
        Me.gccDivEqualization.MinWidth = 39
        Me.gccDivEqualization.Name = "gccDivEqualization"
        Me.gccDivEqualization.OptionsColumn.AllowEdit = False
        Me.gccDivEqualization.OptionsColumn.ReadOnly = True
        Me.gccDivEqualization.Visible = True
        Me.gccDivEqualization.VisibleIndex = 21
        Me.gccDivEqualization.Width = 149
        '
        'gccNetDistAmount
        '
        Me.gccNetDistAmount.Caption = "Net Dist Amount"
        Me.gccNetDistAmount.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccNetDistAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccNetDistAmount.FieldName = "NetDistAmount"
        Me.gccNetDistAmount.MinWidth = 39
        Me.gccNetDistAmount.Name = "gccNetDistAmount"
        Me.gccNetDistAmount.OptionsColumn.AllowEdit = False
        Me.gccNetDistAmount.OptionsColumn.ReadOnly = True
        Me.gccNetDistAmount.Visible = True
        Me.gccNetDistAmount.VisibleIndex = 22
        Me.gccNetDistAmount.Width = 149
        '
        'gccWTHTaxRate
        '
        Me.gccWTHTaxRate.Caption = "WTH Tax Rate"
        Me.gccWTHTaxRate.DisplayFormat.FormatString = "#,##0.00%;(#,##0.00)%;0.00%"
        Me.gccWTHTaxRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccWTHTaxRate.FieldName = "WTHTaxRate"
        Me.gccWTHTaxRate.MinWidth = 43
        Me.gccWTHTaxRate.Name = "gccWTHTaxRate"
        Me.gccWTHTaxRate.OptionsColumn.AllowEdit = False
        Me.gccWTHTaxRate.OptionsColumn.ReadOnly = True
        Me.gccWTHTaxRate.Visible = True
        Me.gccWTHTaxRate.VisibleIndex = 23
        Me.gccWTHTaxRate.Width = 161
        '
        'gccNAVBeforeDist
        '
        Me.gccNAVBeforeDist.Caption = "NAV Before Dist."
        Me.gccNAVBeforeDist.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.gccNAVBeforeDist.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccNAVBeforeDist.FieldName = "NAVBeforeDistribution"
        Me.gccNAVBeforeDist.MinWidth = 39
        Me.gccNAVBeforeDist.Name = "gccNAVBeforeDist"
        Me.gccNAVBeforeDist.OptionsColumn.AllowEdit = False
        Me.gccNAVBeforeDist.OptionsColumn.ReadOnly = True
        Me.gccNAVBeforeDist.Visible = True
        Me.gccNAVBeforeDist.VisibleIndex = 26
        Me.gccNAVBeforeDist.Width = 149
        '
        'gccReinvestDate
        '
        Me.gccReinvestDate.Caption = "Reinvest Date"
        Me.gccReinvestDate.FieldName = "ReInvestDate"
        Me.gccReinvestDate.MinWidth = 39
        Me.gccReinvestDate.Name = "gccReinvestDate"
        Me.gccReinvestDate.OptionsColumn.AllowEdit = False
        Me.gccReinvestDate.OptionsColumn.ReadOnly = True
        Me.gccReinvestDate.Visible = True
        Me.gccReinvestDate.VisibleIndex = 28
        Me.gccReinvestDate.Width = 149
        '
        'gccReinvestUnit
        '
        Me.gccReinvestUnit.Caption = "Reinvest Unit"
        Me.gccReinvestUnit.DisplayFormat.FormatString = "#,##0;(#,##0);0"
        Me.gccReinvestUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccReinvestUnit.FieldName = "ReinvestUnit"
        Me.gccReinvestUnit.MinWidth = 40
        Me.gccReinvestUnit.Name = "gccReinvestUnit"
        Me.gccReinvestUnit.Visible = True
        Me.gccReinvestUnit.VisibleIndex = 29
        Me.gccReinvestUnit.Width = 150
        '
        'gccReinvestAmt
        '
        Me.gccReinvestAmt.Caption = "Reinvest Amt"
        Me.gccReinvestAmt.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccReinvestAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccReinvestAmt.FieldName = "ReinvestAmt"
        Me.gccReinvestAmt.MinWidth = 39
        Me.gccReinvestAmt.Name = "gccReinvestAmt"
        Me.gccReinvestAmt.OptionsColumn.AllowEdit = False
        Me.gccReinvestAmt.OptionsColumn.ReadOnly = True
        Me.gccReinvestAmt.Visible = True
        Me.gccReinvestAmt.VisibleIndex = 30
        Me.gccReinvestAmt.Width = 149
        '
        'gcTotalExecuted
        '
        Me.gcTotalExecuted.Caption = "Total Executed"
        Me.gcTotalExecuted.DisplayFormat.FormatString = "#,##0;(#,##0);0"
        Me.gcTotalExecuted.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gcTotalExecuted.FieldName = "LastExecRecCount"
        Me.gcTotalExecuted.MinWidth = 39
        Me.gcTotalExecuted.Name = "gcTotalExecuted"
        Me.gcTotalExecuted.OptionsColumn.AllowEdit = False
        Me.gcTotalExecuted.OptionsColumn.ReadOnly = True
        Me.gcTotalExecuted.Visible = True
        Me.gcTotalExecuted.VisibleIndex = 31
        Me.gcTotalExecuted.Width = 149
        '
        'gccTotalRecords
        '
        Me.gccTotalRecords.Caption = "Total Records"
        Me.gccTotalRecords.DisplayFormat.FormatString = "#,##0;(#,##0);0"
        Me.gccTotalRecords.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccTotalRecords.FieldName = "TotalRecords"
        Me.gccTotalRecords.MinWidth = 39
        Me.gccTotalRecords.Name = "gccTotalRecords"
        Me.gccTotalRecords.OptionsColumn.AllowEdit = False
        Me.gccTotalRecords.OptionsColumn.ReadOnly = True
        Me.gccTotalRecords.Visible = True
        Me.gccTotalRecords.VisibleIndex = 32
        Me.gccTotalRecords.Width = 149
        '
        'gccWTHTaxAmt
        '
        Me.gccWTHTaxAmt.Caption = "WTH Tax Amt"
        Me.gccWTHTaxAmt.DisplayFormat.FormatString = "#,##0;(#,##0);0"
        Me.gccWTHTaxAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccWTHTaxAmt.FieldName = "WTHTaxAmt"
        Me.gccWTHTaxAmt.MinWidth = 40
        Me.gccWTHTaxAmt.Name = "gccWTHTaxAmt"
        Me.gccWTHTaxAmt.Visible = True
        Me.gccWTHTaxAmt.VisibleIndex = 24
        Me.gccWTHTaxAmt.Width = 150
        '
        'gccWTHTaxUnit
        '
        Me.gccWTHTaxUnit.Caption = "WTH Tax unit"
        Me.gccWTHTaxUnit.DisplayFormat.FormatString = "#,##0;(#,##0);0"
        Me.gccWTHTaxUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccWTHTaxUnit.FieldName = "WTHTaxUnit"
        Me.gccWTHTaxUnit.MinWidth = 40
        Me.gccWTHTaxUnit.Name = "gccWTHTaxUnit"
        Me.gccWTHTaxUnit.Visible = True
        Me.gccWTHTaxUnit.VisibleIndex = 25
        Me.gccWTHTaxUnit.Width = 150
        '
        'RPGenIncDistProgress
        '
        Me.RPGenIncDistProgress.Name = "RPGenIncDistProgress"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ListMessage)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl1.Location = New System.Drawing.Point(1404, 0)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(478, 848)
        Me.GroupControl1.TabIndex = 4
        Me.GroupControl1.Text = "Message(s)"
        '
        'ListMessage
        '
        Me.ListMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListMessage.HorizontalScrollbar = True
        Me.ListMessage.Location = New System.Drawing.Point(3, 45)
        Me.ListMessage.Margin = New System.Windows.Forms.Padding(5)
        Me.ListMessage.Name = "ListMessage"
        Me.ListMessage.Size = New System.Drawing.Size(472, 800)
        Me.ListMessage.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1882, 152)
        Me.Panel2.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnCancel)
        Me.GroupBox2.Controls.Add(Me.btnResetStatus)
        Me.GroupBox2.Controls.Add(Me.btnGenerate)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(922, 0)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.GroupBox2.Size = New System.Drawing.Size(960, 152)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Process"
        '
        'btnCancel
        '
        Me.btnCancel.ImageOptions.Image = CType(resources.GetObject("btnCancel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(432, 42)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(189, 69)
        ToolTipTitleItem39.Text = "Reset"
        ToolTipItem39.LeftIndent = 6
        ToolTipItem39.Text = "Click to Reset the Screen"
        SuperToolTip39.Items.Add(ToolTipTitleItem39)
        SuperToolTip39.Items.Add(ToolTipItem39)
        Me.btnCancel.SuperTip = SuperToolTip39
        Me.btnCancel.TabIndex = 26
        Me.btnCancel.Text = "Cancel"
        '
        'btnResetStatus
        '
        Me.btnResetStatus.ImageOptions.Image = My.Resources.Resources.Fendaren_Refresh_S
        Me.btnResetStatus.Location = New System.Drawing.Point(233, 42)
        Me.btnResetStatus.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.btnResetStatus.Name = "btnResetStatus"
        Me.btnResetStatus.Size = New System.Drawing.Size(189, 69)
        ToolTipTitleItem41.Text = "Reset"
        ToolTipItem41.LeftIndent = 6
        ToolTipItem41.Text = "Click to Reset the Screen"
        SuperToolTip41.Items.Add(ToolTipTitleItem41)
        SuperToolTip41.Items.Add(ToolTipItem41)
        Me.btnResetStatus.SuperTip = SuperToolTip41
        Me.btnResetStatus.TabIndex = 25
        Me.btnResetStatus.Text = "Reverse"
        '
        'btnGenerate
        '
        Me.btnGenerate.ImageOptions.Image = My.Resources.Resources.Fendaren_Process
        Me.btnGenerate.Location = New System.Drawing.Point(34, 42)
        Me.btnGenerate.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(189, 69)
        ToolTipTitleItem43.Text = "Generate"
        ToolTipItem43.LeftIndent = 6
        ToolTipItem43.Text = "Click to Generate Income Distribution"
        SuperToolTip43.Items.Add(ToolTipTitleItem43)
        SuperToolTip43.Items.Add(ToolTipItem43)
        Me.btnGenerate.SuperTip = SuperToolTip43
        Me.btnGenerate.TabIndex = 24
        Me.btnGenerate.Text = "Generate"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkAll)
        Me.GroupBox1.Controls.Add(Me.btnList)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.dtpGenExDate)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.GroupBox1.Size = New System.Drawing.Size(922, 152)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filter"
        '
        'chkAll
        '
        Me.chkAll.Location = New System.Drawing.Point(58, 106)
        Me.chkAll.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Properties.Caption = "Check All"
        Me.chkAll.Size = New System.Drawing.Size(221, 36)
        ToolTipTitleItem45.Text = "Check All"
        ToolTipItem45.LeftIndent = 6
        ToolTipItem45.Text = "Check here to Check All the Income Distribution Event"
        SuperToolTip45.Items.Add(ToolTipTitleItem45)
        SuperToolTip45.Items.Add(ToolTipItem45)
        Me.chkAll.SuperTip = SuperToolTip45
        Me.chkAll.TabIndex = 24
        '
        'btnList
        '
        Me.btnList.ImageOptions.Image = My.Resources.Resources.Fendaren_ListAll
        Me.btnList.Location = New System.Drawing.Point(444, 36)
        Me.btnList.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(189, 69)
        ToolTipTitleItem47.Text = "List"
        ToolTipItem47.LeftIndent = 6
        ToolTipItem47.Text = "Click to List of Events by Ex Date"
        SuperToolTip47.Items.Add(ToolTipTitleItem47)
        SuperToolTip47.Items.Add(ToolTipItem47)
        Me.btnList.SuperTip = SuperToolTip47
        Me.btnList.TabIndex = 23
        Me.btnList.Text = "List"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(58, 39)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(72, 25)
        Me.LabelControl1.TabIndex = 15
        Me.LabelControl1.Text = "Ex Date"
        '
        'dtpGenExDate
        '
        Me.dtpGenExDate.EditValue = Nothing
        Me.dtpGenExDate.Location = New System.Drawing.Point(185, 36)
        Me.dtpGenExDate.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.dtpGenExDate.Name = "dtpGenExDate"
        Me.dtpGenExDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpGenExDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpGenExDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpGenExDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpGenExDate.Size = New System.Drawing.Size(201, 40)
        ToolTipTitleItem49.Text = "Ex Date"
        ToolTipItem49.LeftIndent = 6
        ToolTipItem49.Text = "Please Enter Ex Date"
        SuperToolTip49.Items.Add(ToolTipTitleItem49)
        SuperToolTip49.Items.Add(ToolTipItem49)
        Me.dtpGenExDate.SuperTip = SuperToolTip49
        Me.dtpGenExDate.TabIndex = 22
        '
        'UcHomeIncomeDistributionEvent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.xtcEvent)
        Me.Controls.Add(Me.pHeader)
        Me.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Name = "UcHomeIncomeDistributionEvent"
        Me.Size = New System.Drawing.Size(1886, 1147)
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.calcWTHTaxUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcReinvestUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcWTHTaxAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcWTHTax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcGDistPerUnnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEntitlementDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEntitlementDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDistType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcTotUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcReInvestAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcForTaxation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcLocTaxation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcNetDist.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.chkReinvest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpReInvestDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpReInvestDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcNonTaxInc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcNonAllowExp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcTaxIncome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpPayDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpPayDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDistNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNewEvent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcTaxRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEventID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcDistPerUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcNewUnitPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcNAVBeforeDist.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcTotDist.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcDivEqualization.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpExDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpExDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtcEvent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcEvent.ResumeLayout(False)
        Me.xtpDeclareEvent.ResumeLayout(False)
        Me.xtpGenEvent.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.grpIncDistList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpIncDistList.ResumeLayout(False)
        CType(Me.gcGenIncDist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGenIncDist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPGenIncDistProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.ListMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.chkAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpGenExDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpGenExDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationEvent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
