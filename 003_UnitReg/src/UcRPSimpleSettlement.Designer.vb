<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcRPSimpleSettlement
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.gcUnsettleTran = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.chkSelect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gccSCProceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBankAcc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCmbBankAcc = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.gccFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccFundName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccStockCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccStockName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTradeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccPayDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.gccFirstrname = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccSurname = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTrnID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccSettCurr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.RepositoryItemCalcEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.ChkSelectReverse = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.DtpRevDate = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.GridViewReversal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GcRSelectReverse = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcRFund = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcRStock = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcRProdType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcRTrnCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcRDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcRAccDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcRRevDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcRSettleDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcRSettleAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcRBankAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcRFCProceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcRFXAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcRSettleID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcRPaymentModeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcREventTrxID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GcFilterInformation = New DevExpress.XtraEditors.GroupControl()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.cmbAgentCode = New FendarenControls.FendarenLookUpEdit()
        Me.cmbAccountCode = New FendarenControls.FendarenLookUpEdit()
        Me.LblFundCode = New DevExpress.XtraEditors.LabelControl()
        Me.LblAgentCode = New DevExpress.XtraEditors.LabelControl()
        Me.LblOmnibusAcc = New DevExpress.XtraEditors.LabelControl()
        Me.GcSettleInfo = New DevExpress.XtraEditors.GroupControl()
        Me.CmbAction = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblAction = New DevExpress.XtraEditors.LabelControl()
        Me.chkSelectAll = New DevExpress.XtraEditors.CheckEdit()
        Me.btnListTran = New DevExpress.XtraEditors.SimpleButton()
        Me.dtpSettleDate = New DevExpress.XtraEditors.DateEdit()
        Me.LblSettlementDate = New DevExpress.XtraEditors.LabelControl()
        Me.GcPaymentInfo = New DevExpress.XtraEditors.GroupControl()
        Me.lstRemarks = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSaveSett = New DevExpress.XtraEditors.SimpleButton()
        Me.LblRemarks = New DevExpress.XtraEditors.LabelControl()
        Me.LblPayRef = New DevExpress.XtraEditors.LabelControl()
        Me.txtPayRef = New DevExpress.XtraEditors.TextEdit()
        Me.chkBackdated = New DevExpress.XtraEditors.CheckEdit()
        Me.dtpAccDate = New DevExpress.XtraEditors.DateEdit()
        Me.LblAccDate = New DevExpress.XtraEditors.LabelControl()
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        CType(Me.gcUnsettleTran, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gccCmbBankAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSelectReverse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtpRevDate.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtpRevDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewReversal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GcFilterInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcFilterInformation.SuspendLayout()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcSettleInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcSettleInfo.SuspendLayout()
        CType(Me.CmbAction.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSelectAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpSettleDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpSettleDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcPaymentInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcPaymentInfo.SuspendLayout()
        CType(Me.lstRemarks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.txtPayRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBackdated.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpAccDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpAccDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcUnsettleTran
        '
        Me.gcUnsettleTran.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcUnsettleTran.Location = New System.Drawing.Point(2, 133)
        Me.gcUnsettleTran.MainView = Me.GridView1
        Me.gcUnsettleTran.Name = "gcUnsettleTran"
        Me.gcUnsettleTran.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCalcEdit1, Me.RepositoryItemDateEdit1, Me.gccCmbBankAcc, Me.RepositoryItemCalcEdit2, Me.ChkSelectReverse, Me.DtpRevDate})
        Me.gcUnsettleTran.Size = New System.Drawing.Size(961, 257)
        Me.gcUnsettleTran.TabIndex = 38
        Me.gcUnsettleTran.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridViewReversal})
        '
        'GridView1
        '
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.Yellow
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.chkSelect, Me.gccSCProceed, Me.gccBankAcc, Me.gccFundCode, Me.gccFundName, Me.gccStockCode, Me.gccStockName, Me.gccTradeDate, Me.gccPayDate, Me.gccFirstrname, Me.gccSurname, Me.gccTrnID, Me.gccSettCurr, Me.gccUnit})
        Me.GridView1.GridControl = Me.gcUnsettleTran
        Me.GridView1.IndicatorWidth = 30
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsPrint.ExpandAllDetails = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.GridView1.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowOnlyInEditor
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'chkSelect
        '
        Me.chkSelect.Caption = "Select"
        Me.chkSelect.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.chkSelect.FieldName = "Selection"
        Me.chkSelect.Name = "chkSelect"
        Me.chkSelect.Visible = True
        Me.chkSelect.VisibleIndex = 0
        Me.chkSelect.Width = 50
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Caption = "Select"
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'gccSCProceed
        '
        Me.gccSCProceed.Caption = "Amount"
        Me.gccSCProceed.DisplayFormat.FormatString = "{0:n}"
        Me.gccSCProceed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccSCProceed.FieldName = "GrossProceed"
        Me.gccSCProceed.Name = "gccSCProceed"
        Me.gccSCProceed.OptionsColumn.AllowEdit = False
        Me.gccSCProceed.OptionsFilter.AllowAutoFilter = False
        Me.gccSCProceed.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "GrossProceed", "Total = {0:N2}", "1")})
        Me.gccSCProceed.Visible = True
        Me.gccSCProceed.VisibleIndex = 1
        Me.gccSCProceed.Width = 104
        '
        'gccBankAcc
        '
        Me.gccBankAcc.AppearanceHeader.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gccBankAcc.AppearanceHeader.Options.UseBackColor = True
        Me.gccBankAcc.Caption = "Bank Acc No"
        Me.gccBankAcc.ColumnEdit = Me.gccCmbBankAcc
        Me.gccBankAcc.FieldName = "SettleBankAcc"
        Me.gccBankAcc.Name = "gccBankAcc"
        Me.gccBankAcc.OptionsColumn.AllowEdit = False
        Me.gccBankAcc.OptionsFilter.AllowAutoFilter = False
        Me.gccBankAcc.Visible = True
        Me.gccBankAcc.VisibleIndex = 2
        Me.gccBankAcc.Width = 82
        '
        'gccCmbBankAcc
        '
        Me.gccCmbBankAcc.AutoHeight = False
        Me.gccCmbBankAcc.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.gccCmbBankAcc.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.gccCmbBankAcc.Name = "gccCmbBankAcc"
        '
        'gccFundCode
        '
        Me.gccFundCode.Caption = "Fund Code"
        Me.gccFundCode.FieldName = "qFundCode"
        Me.gccFundCode.Name = "gccFundCode"
        Me.gccFundCode.OptionsColumn.AllowEdit = False
        Me.gccFundCode.OptionsFilter.AllowAutoFilter = False
        Me.gccFundCode.Visible = True
        Me.gccFundCode.VisibleIndex = 3
        Me.gccFundCode.Width = 64
        '
        'gccFundName
        '
        Me.gccFundName.Caption = "Fund Name"
        Me.gccFundName.FieldName = "FundName"
        Me.gccFundName.Name = "gccFundName"
        Me.gccFundName.OptionsColumn.AllowEdit = False
        Me.gccFundName.OptionsFilter.AllowAutoFilter = False
        Me.gccFundName.Visible = True
        Me.gccFundName.VisibleIndex = 4
        Me.gccFundName.Width = 66
        '
        'gccStockCode
        '
        Me.gccStockCode.Caption = "Account Code"
        Me.gccStockCode.FieldName = "qAccountCode"
        Me.gccStockCode.Name = "gccStockCode"
        Me.gccStockCode.OptionsColumn.AllowEdit = False
        Me.gccStockCode.OptionsFilter.AllowAutoFilter = False
        Me.gccStockCode.Visible = True
        Me.gccStockCode.VisibleIndex = 5
        Me.gccStockCode.Width = 66
        '
        'gccStockName
        '
        Me.gccStockName.Caption = "Client Code"
        Me.gccStockName.FieldName = "qClientCode"
        Me.gccStockName.Name = "gccStockName"
        Me.gccStockName.OptionsColumn.AllowEdit = False
        Me.gccStockName.OptionsFilter.AllowAutoFilter = False
        Me.gccStockName.Visible = True
        Me.gccStockName.VisibleIndex = 6
        Me.gccStockName.Width = 113
        '
        'gccTradeDate
        '
        Me.gccTradeDate.Caption = "Acc Date"
        Me.gccTradeDate.DisplayFormat.FormatString = "d"
        Me.gccTradeDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gccTradeDate.FieldName = "AccDate"
        Me.gccTradeDate.Name = "gccTradeDate"
        Me.gccTradeDate.OptionsColumn.AllowEdit = False
        Me.gccTradeDate.OptionsFilter.AllowAutoFilter = False
        Me.gccTradeDate.Visible = True
        Me.gccTradeDate.VisibleIndex = 7
        Me.gccTradeDate.Width = 66
        '
        'gccPayDate
        '
        Me.gccPayDate.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gccPayDate.AppearanceCell.Options.UseBackColor = True
        Me.gccPayDate.Caption = "Settlement Date"
        Me.gccPayDate.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.gccPayDate.FieldName = "PayDate"
        Me.gccPayDate.Name = "gccPayDate"
        Me.gccPayDate.OptionsFilter.AllowAutoFilter = False
        Me.gccPayDate.Visible = True
        Me.gccPayDate.VisibleIndex = 8
        Me.gccPayDate.Width = 90
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'gccFirstrname
        '
        Me.gccFirstrname.Caption = "Client First name"
        Me.gccFirstrname.FieldName = "Firstname"
        Me.gccFirstrname.Name = "gccFirstrname"
        Me.gccFirstrname.OptionsColumn.AllowEdit = False
        Me.gccFirstrname.OptionsFilter.AllowAutoFilter = False
        Me.gccFirstrname.Visible = True
        Me.gccFirstrname.VisibleIndex = 9
        Me.gccFirstrname.Width = 80
        '
        'gccSurname
        '
        Me.gccSurname.Caption = "Surname"
        Me.gccSurname.FieldName = "Surname"
        Me.gccSurname.Name = "gccSurname"
        Me.gccSurname.OptionsColumn.AllowEdit = False
        Me.gccSurname.OptionsFilter.AllowAutoFilter = False
        Me.gccSurname.Visible = True
        Me.gccSurname.VisibleIndex = 11
        Me.gccSurname.Width = 85
        '
        'gccTrnID
        '
        Me.gccTrnID.Caption = "Transaction ID"
        Me.gccTrnID.FieldName = "qTranID"
        Me.gccTrnID.Name = "gccTrnID"
        Me.gccTrnID.OptionsColumn.AllowEdit = False
        Me.gccTrnID.OptionsFilter.AllowAutoFilter = False
        Me.gccTrnID.Visible = True
        Me.gccTrnID.VisibleIndex = 10
        Me.gccTrnID.Width = 82
        '
        'gccSettCurr
        '
        Me.gccSettCurr.Caption = "Settlement Currency"
        Me.gccSettCurr.FieldName = "SettCurrency"
        Me.gccSettCurr.Name = "gccSettCurr"
        Me.gccSettCurr.OptionsColumn.AllowEdit = False
        Me.gccSettCurr.OptionsFilter.AllowAutoFilter = False
        Me.gccSettCurr.Visible = True
        Me.gccSettCurr.VisibleIndex = 12
        Me.gccSettCurr.Width = 34
        '
        'gccUnit
        '
        Me.gccUnit.Caption = "Unit"
        Me.gccUnit.DisplayFormat.FormatString = "{0:n}"
        Me.gccUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccUnit.FieldName = "TranUnits"
        Me.gccUnit.Name = "gccUnit"
        Me.gccUnit.OptionsColumn.AllowEdit = False
        Me.gccUnit.OptionsFilter.AllowAutoFilter = False
        Me.gccUnit.Visible = True
        Me.gccUnit.VisibleIndex = 13
        Me.gccUnit.Width = 34
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'RepositoryItemCalcEdit2
        '
        Me.RepositoryItemCalcEdit2.AutoHeight = False
        Me.RepositoryItemCalcEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit2.Name = "RepositoryItemCalcEdit2"
        '
        'ChkSelectReverse
        '
        Me.ChkSelectReverse.AutoHeight = False
        Me.ChkSelectReverse.Caption = "Check"
        Me.ChkSelectReverse.Name = "ChkSelectReverse"
        '
        'DtpRevDate
        '
        Me.DtpRevDate.AutoHeight = False
        Me.DtpRevDate.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DtpRevDate.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DtpRevDate.Name = "DtpRevDate"
        '
        'GridViewReversal
        '
        Me.GridViewReversal.Appearance.SelectedRow.BackColor = System.Drawing.Color.Yellow
        Me.GridViewReversal.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewReversal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GcRSelectReverse, Me.GcRFund, Me.GcRStock, Me.GcRProdType, Me.GcRTrnCode, Me.GcRDescription, Me.GcRAccDate, Me.GcRRevDate, Me.GcRSettleDate, Me.GcRSettleAmt, Me.GcRBankAmt, Me.GcRFCProceed, Me.GcRFXAmt, Me.GcRSettleID, Me.GcRPaymentModeID, Me.GcREventTrxID})
        Me.GridViewReversal.GridControl = Me.gcUnsettleTran
        Me.GridViewReversal.Name = "GridViewReversal"
        Me.GridViewReversal.OptionsCustomization.AllowGroup = False
        Me.GridViewReversal.OptionsPrint.ExpandAllDetails = True
        Me.GridViewReversal.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridViewReversal.OptionsView.ColumnAutoWidth = False
        Me.GridViewReversal.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.GridViewReversal.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowOnlyInEditor
        Me.GridViewReversal.OptionsView.ShowFooter = True
        Me.GridViewReversal.OptionsView.ShowGroupPanel = False
        '
        'GcRSelectReverse
        '
        Me.GcRSelectReverse.Caption = "GcRSelectReverse"
        Me.GcRSelectReverse.ColumnEdit = Me.ChkSelectReverse
        Me.GcRSelectReverse.FieldName = "Selection"
        Me.GcRSelectReverse.Name = "GcRSelectReverse"
        Me.GcRSelectReverse.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem()})
        Me.GcRSelectReverse.Visible = True
        Me.GcRSelectReverse.VisibleIndex = 0
        '
        'GcRFund
        '
        Me.GcRFund.Caption = "GcRFund"
        Me.GcRFund.FieldName = "qFundCode"
        Me.GcRFund.Name = "GcRFund"
        Me.GcRFund.OptionsColumn.AllowEdit = False
        Me.GcRFund.Visible = True
        Me.GcRFund.VisibleIndex = 1
        '
        'GcRStock
        '
        Me.GcRStock.Caption = "GcRStock"
        Me.GcRStock.FieldName = "qStockCode"
        Me.GcRStock.Name = "GcRStock"
        Me.GcRStock.OptionsColumn.AllowEdit = False
        Me.GcRStock.Visible = True
        Me.GcRStock.VisibleIndex = 2
        '
        'GcRProdType
        '
        Me.GcRProdType.Caption = "GcRProdType"
        Me.GcRProdType.FieldName = "qProductType"
        Me.GcRProdType.Name = "GcRProdType"
        Me.GcRProdType.Visible = True
        Me.GcRProdType.VisibleIndex = 3
        '
        'GcRTrnCode
        '
        Me.GcRTrnCode.Caption = "GcRTrnCode"
        Me.GcRTrnCode.FieldName = "qTrnCode"
        Me.GcRTrnCode.Name = "GcRTrnCode"
        Me.GcRTrnCode.Visible = True
        Me.GcRTrnCode.VisibleIndex = 4
        '
        'GcRDescription
        '
        Me.GcRDescription.Caption = "GcRDescription"
        Me.GcRDescription.FieldName = "TrnDesc"
        Me.GcRDescription.Name = "GcRDescription"
        Me.GcRDescription.OptionsColumn.AllowEdit = False
        Me.GcRDescription.Visible = True
        Me.GcRDescription.VisibleIndex = 5
        '
        'GcRAccDate
        '
        Me.GcRAccDate.Caption = "GcRAccDate"
        Me.GcRAccDate.FieldName = "AccDate"
        Me.GcRAccDate.Name = "GcRAccDate"
        Me.GcRAccDate.OptionsColumn.AllowEdit = False
        Me.GcRAccDate.Visible = True
        Me.GcRAccDate.VisibleIndex = 6
        '
        'GcRRevDate
        '
        Me.GcRRevDate.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GcRRevDate.AppearanceCell.ForeColor = System.Drawing.Color.Black
        Me.GcRRevDate.AppearanceCell.Options.UseBackColor = True
        Me.GcRRevDate.AppearanceCell.Options.UseForeColor = True
        Me.GcRRevDate.Caption = "GcRRevDate"
        Me.GcRRevDate.ColumnEdit = Me.DtpRevDate
        Me.GcRRevDate.FieldName = "RevDate"
        Me.GcRRevDate.Name = "GcRRevDate"
        Me.GcRRevDate.Visible = True
        Me.GcRRevDate.VisibleIndex = 7
        '
        'GcRSettleDate
        '
        Me.GcRSettleDate.Caption = "GcRSettleDate"
        Me.GcRSettleDate.FieldName = "SettleDate"
        Me.GcRSettleDate.Name = "GcRSettleDate"
        Me.GcRSettleDate.OptionsColumn.AllowEdit = False
        Me.GcRSettleDate.Visible = True
        Me.GcRSettleDate.VisibleIndex = 8
        '
        'GcRSettleAmt
        '
        Me.GcRSettleAmt.Caption = "GcRSettleAmt"
        Me.GcRSettleAmt.DisplayFormat.FormatString = "{0:n}"
        Me.GcRSettleAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GcRSettleAmt.FieldName = "SettleAmt"
        Me.GcRSettleAmt.Name = "GcRSettleAmt"
        Me.GcRSettleAmt.OptionsColumn.AllowEdit = False
        Me.GcRSettleAmt.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "SettleAmt", "Total = {0:N2}", "1")})
        Me.GcRSettleAmt.Visible = True
        Me.GcRSettleAmt.VisibleIndex = 9
        '
        'GcRBankAmt
        '
        Me.GcRBankAmt.Caption = "GcRBankAmt"
        Me.GcRBankAmt.DisplayFormat.FormatString = "{0:n}"
        Me.GcRBankAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GcRBankAmt.FieldName = "BankedAmt"
        Me.GcRBankAmt.Name = "GcRBankAmt"
        Me.GcRBankAmt.OptionsColumn.AllowEdit = False
        Me.GcRBankAmt.Visible = True
        Me.GcRBankAmt.VisibleIndex = 10
        '
        'GcRFCProceed
        '
        Me.GcRFCProceed.Caption = "GcRFCProceed"
        Me.GcRFCProceed.FieldName = "FCProceed"
        Me.GcRFCProceed.Name = "GcRFCProceed"
        Me.GcRFCProceed.Visible = True
        Me.GcRFCProceed.VisibleIndex = 11
        '
        'GcRFXAmt
        '
        Me.GcRFXAmt.Caption = "GcRFXAmt"
        Me.GcRFXAmt.DisplayFormat.FormatString = "{0:n}"
        Me.GcRFXAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GcRFXAmt.FieldName = "FXGainsAmt"
        Me.GcRFXAmt.Name = "GcRFXAmt"
        Me.GcRFXAmt.OptionsColumn.AllowEdit = False
        Me.GcRFXAmt.Visible = True
        Me.GcRFXAmt.VisibleIndex = 12
        '
        'GcRSettleID
        '
        Me.GcRSettleID.Caption = "GcRSettleID"
        Me.GcRSettleID.FieldName = "qSettleID"
        Me.GcRSettleID.Name = "GcRSettleID"
        Me.GcRSettleID.OptionsColumn.AllowEdit = False
        Me.GcRSettleID.Visible = True
        Me.GcRSettleID.VisibleIndex = 13
        '
        'GcRPaymentModeID
        '
        Me.GcRPaymentModeID.Caption = "GcRPaymentModeID"
        Me.GcRPaymentModeID.FieldName = "qPaymentModeID"
        Me.GcRPaymentModeID.Name = "GcRPaymentModeID"
        Me.GcRPaymentModeID.OptionsColumn.AllowEdit = False
        Me.GcRPaymentModeID.Visible = True
        Me.GcRPaymentModeID.VisibleIndex = 14
        '
        'GcREventTrxID
        '
        Me.GcREventTrxID.Caption = "GcREventTrxID"
        Me.GcREventTrxID.FieldName = "EventID"
        Me.GcREventTrxID.Name = "GcREventTrxID"
        Me.GcREventTrxID.OptionsColumn.AllowEdit = False
        Me.GcREventTrxID.Visible = True
        Me.GcREventTrxID.VisibleIndex = 15
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.gcUnsettleTran)
        Me.PanelControl2.Controls.Add(Me.PanelControl1)
        Me.PanelControl2.Controls.Add(Me.GcPaymentInfo)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 53)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(965, 482)
        Me.PanelControl2.TabIndex = 39
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GcFilterInformation)
        Me.PanelControl1.Controls.Add(Me.GcSettleInfo)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(961, 131)
        Me.PanelControl1.TabIndex = 40
        '
        'GcFilterInformation
        '
        Me.GcFilterInformation.Controls.Add(Me.btnRefresh)
        Me.GcFilterInformation.Controls.Add(Me.cmbFundCode)
        Me.GcFilterInformation.Controls.Add(Me.cmbAgentCode)
        Me.GcFilterInformation.Controls.Add(Me.cmbAccountCode)
        Me.GcFilterInformation.Controls.Add(Me.LblFundCode)
        Me.GcFilterInformation.Controls.Add(Me.LblAgentCode)
        Me.GcFilterInformation.Controls.Add(Me.LblOmnibusAcc)
        Me.GcFilterInformation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GcFilterInformation.Location = New System.Drawing.Point(257, 2)
        Me.GcFilterInformation.Name = "GcFilterInformation"
        Me.GcFilterInformation.Size = New System.Drawing.Size(702, 127)
        Me.GcFilterInformation.TabIndex = 1
        Me.GcFilterInformation.Text = "Filter Information"
        '
        'btnRefresh
        '
        Me.btnRefresh.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnRefresh.ImageOptions.Image = My.Resources.Resources.Fendaren_Refresh_S
        Me.btnRefresh.Location = New System.Drawing.Point(299, 58)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(100, 36)
        ToolTipTitleItem1.Text = "Refresh Filter List"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Click To Refresh Filter List Based on Filter Information."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnRefresh.SuperTip = SuperToolTip1
        Me.btnRefresh.TabIndex = 29
        Me.btnRefresh.Text = "Refresh"
        '
        'cmbFundCode
        '
        Me.cmbFundCode.Location = New System.Drawing.Point(107, 55)
        Me.cmbFundCode.Name = "cmbFundCode"
        Me.cmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.cmbFundCode.Properties.DropDownRows = 8
        Me.cmbFundCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbFundCode.Properties.HotTrackItems = False
        Me.cmbFundCode.Properties.NullText = ""
        Me.cmbFundCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbFundCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFundCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFundCode.Size = New System.Drawing.Size(175, 20)
        Me.cmbFundCode.TabIndex = 28
        '
        'cmbAgentCode
        '
        Me.cmbAgentCode.Location = New System.Drawing.Point(107, 77)
        Me.cmbAgentCode.Name = "cmbAgentCode"
        Me.cmbAgentCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.cmbAgentCode.Properties.DropDownRows = 8
        Me.cmbAgentCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbAgentCode.Properties.HotTrackItems = False
        Me.cmbAgentCode.Properties.NullText = ""
        Me.cmbAgentCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbAgentCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbAgentCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbAgentCode.Size = New System.Drawing.Size(175, 20)
        Me.cmbAgentCode.TabIndex = 26
        '
        'cmbAccountCode
        '
        Me.cmbAccountCode.Location = New System.Drawing.Point(107, 29)
        Me.cmbAccountCode.Name = "cmbAccountCode"
        Me.cmbAccountCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.cmbAccountCode.Properties.DropDownRows = 8
        Me.cmbAccountCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbAccountCode.Properties.HotTrackItems = False
        Me.cmbAccountCode.Properties.NullText = ""
        Me.cmbAccountCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbAccountCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbAccountCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbAccountCode.Size = New System.Drawing.Size(175, 20)
        Me.cmbAccountCode.TabIndex = 25
        '
        'LblFundCode
        '
        Me.LblFundCode.Location = New System.Drawing.Point(18, 58)
        Me.LblFundCode.Name = "LblFundCode"
        Me.LblFundCode.Size = New System.Drawing.Size(52, 13)
        Me.LblFundCode.TabIndex = 12
        Me.LblFundCode.Text = "Fund Code"
        '
        'LblAgentCode
        '
        Me.LblAgentCode.Location = New System.Drawing.Point(18, 81)
        Me.LblAgentCode.Name = "LblAgentCode"
        Me.LblAgentCode.Size = New System.Drawing.Size(57, 13)
        Me.LblAgentCode.TabIndex = 2
        Me.LblAgentCode.Text = "Agent Code"
        '
        'LblOmnibusAcc
        '
        Me.LblOmnibusAcc.Location = New System.Drawing.Point(18, 32)
        Me.LblOmnibusAcc.Name = "LblOmnibusAcc"
        Me.LblOmnibusAcc.Size = New System.Drawing.Size(67, 13)
        Me.LblOmnibusAcc.TabIndex = 0
        Me.LblOmnibusAcc.Text = "Account Code"
        '
        'GcSettleInfo
        '
        Me.GcSettleInfo.Controls.Add(Me.CmbAction)
        Me.GcSettleInfo.Controls.Add(Me.LblAction)
        Me.GcSettleInfo.Controls.Add(Me.chkSelectAll)
        Me.GcSettleInfo.Controls.Add(Me.btnListTran)
        Me.GcSettleInfo.Controls.Add(Me.dtpSettleDate)
        Me.GcSettleInfo.Controls.Add(Me.LblSettlementDate)
        Me.GcSettleInfo.Dock = System.Windows.Forms.DockStyle.Left
        Me.GcSettleInfo.Location = New System.Drawing.Point(2, 2)
        Me.GcSettleInfo.Name = "GcSettleInfo"
        Me.GcSettleInfo.Size = New System.Drawing.Size(255, 127)
        Me.GcSettleInfo.TabIndex = 0
        Me.GcSettleInfo.Text = "Settle Information"
        '
        'CmbAction
        '
        Me.CmbAction.Location = New System.Drawing.Point(106, 29)
        Me.CmbAction.Name = "CmbAction"
        Me.CmbAction.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbAction.Properties.Items.AddRange(New Object() {"Settle", "Reverse"})
        Me.CmbAction.Size = New System.Drawing.Size(100, 20)
        Me.CmbAction.TabIndex = 27
        '
        'LblAction
        '
        Me.LblAction.Location = New System.Drawing.Point(12, 32)
        Me.LblAction.Name = "LblAction"
        Me.LblAction.Size = New System.Drawing.Size(30, 13)
        Me.LblAction.TabIndex = 26
        Me.LblAction.Text = "Action"
        '
        'chkSelectAll
        '
        Me.chkSelectAll.Location = New System.Drawing.Point(12, 100)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Properties.Caption = "Select All"
        Me.chkSelectAll.Size = New System.Drawing.Size(83, 19)
        Me.chkSelectAll.TabIndex = 9
        '
        'btnListTran
        '
        Me.btnListTran.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnListTran.ImageOptions.Image = My.Resources.Resources.Fendaren_Search
        Me.btnListTran.Location = New System.Drawing.Point(131, 81)
        Me.btnListTran.Name = "btnListTran"
        Me.btnListTran.Size = New System.Drawing.Size(100, 38)
        ToolTipTitleItem2.Text = "Browse Transactions"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Click To See The All Transaction available For Settlement"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnListTran.SuperTip = SuperToolTip2
        Me.btnListTran.TabIndex = 8
        Me.btnListTran.Text = "Search"
        Me.btnListTran.ToolTip = "Click to show the Unsettle transactions"
        '
        'dtpSettleDate
        '
        Me.dtpSettleDate.EditValue = Nothing
        Me.dtpSettleDate.Location = New System.Drawing.Point(106, 55)
        Me.dtpSettleDate.Name = "dtpSettleDate"
        Me.dtpSettleDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpSettleDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpSettleDate.Size = New System.Drawing.Size(125, 20)
        Me.dtpSettleDate.TabIndex = 1
        '
        'LblSettlementDate
        '
        Me.LblSettlementDate.Location = New System.Drawing.Point(12, 58)
        Me.LblSettlementDate.Name = "LblSettlementDate"
        Me.LblSettlementDate.Size = New System.Drawing.Size(78, 13)
        Me.LblSettlementDate.TabIndex = 0
        Me.LblSettlementDate.Text = "Settlement Date"
        '
        'GcPaymentInfo
        '
        Me.GcPaymentInfo.Controls.Add(Me.lstRemarks)
        Me.GcPaymentInfo.Controls.Add(Me.PanelControl3)
        Me.GcPaymentInfo.Controls.Add(Me.LblRemarks)
        Me.GcPaymentInfo.Controls.Add(Me.LblPayRef)
        Me.GcPaymentInfo.Controls.Add(Me.txtPayRef)
        Me.GcPaymentInfo.Controls.Add(Me.chkBackdated)
        Me.GcPaymentInfo.Controls.Add(Me.dtpAccDate)
        Me.GcPaymentInfo.Controls.Add(Me.LblAccDate)
        Me.GcPaymentInfo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GcPaymentInfo.Location = New System.Drawing.Point(2, 390)
        Me.GcPaymentInfo.Name = "GcPaymentInfo"
        Me.GcPaymentInfo.Size = New System.Drawing.Size(961, 90)
        Me.GcPaymentInfo.TabIndex = 39
        Me.GcPaymentInfo.Text = "Payment Information"
        '
        'lstRemarks
        '
        Me.lstRemarks.Location = New System.Drawing.Point(383, 54)
        Me.lstRemarks.Name = "lstRemarks"
        Me.lstRemarks.Size = New System.Drawing.Size(332, 20)
        Me.lstRemarks.TabIndex = 28
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.btnSaveSett)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl3.Location = New System.Drawing.Point(739, 20)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(220, 68)
        Me.PanelControl3.TabIndex = 27
        '
        'btnSaveSett
        '
        Me.btnSaveSett.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnSaveSett.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.btnSaveSett.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnSaveSett.Location = New System.Drawing.Point(101, 21)
        Me.btnSaveSett.Name = "btnSaveSett"
        Me.btnSaveSett.Size = New System.Drawing.Size(116, 38)
        ToolTipTitleItem3.Text = vbCrLf
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        Me.btnSaveSett.SuperTip = SuperToolTip3
        Me.btnSaveSett.TabIndex = 14
        Me.btnSaveSett.Text = "Save"
        Me.btnSaveSett.ToolTip = "Click here to settle the selected records"
        '
        'LblRemarks
        '
        Me.LblRemarks.Location = New System.Drawing.Point(273, 57)
        Me.LblRemarks.Name = "LblRemarks"
        Me.LblRemarks.Size = New System.Drawing.Size(41, 13)
        Me.LblRemarks.TabIndex = 17
        Me.LblRemarks.Text = "Remarks"
        '
        'LblPayRef
        '
        Me.LblPayRef.Location = New System.Drawing.Point(273, 31)
        Me.LblPayRef.Name = "LblPayRef"
        Me.LblPayRef.Size = New System.Drawing.Size(95, 13)
        Me.LblPayRef.TabIndex = 16
        Me.LblPayRef.Text = "Payment Reference"
        '
        'txtPayRef
        '
        Me.txtPayRef.Location = New System.Drawing.Point(383, 28)
        Me.txtPayRef.Name = "txtPayRef"
        Me.txtPayRef.Size = New System.Drawing.Size(200, 20)
        Me.txtPayRef.TabIndex = 15
        '
        'chkBackdated
        '
        Me.chkBackdated.Location = New System.Drawing.Point(124, 50)
        Me.chkBackdated.Name = "chkBackdated"
        Me.chkBackdated.Properties.Caption = "Back dated"
        Me.chkBackdated.Size = New System.Drawing.Size(93, 19)
        Me.chkBackdated.TabIndex = 10
        Me.chkBackdated.ToolTip = vbCrLf
        '
        'dtpAccDate
        '
        Me.dtpAccDate.EditValue = Nothing
        Me.dtpAccDate.Location = New System.Drawing.Point(126, 28)
        Me.dtpAccDate.Name = "dtpAccDate"
        Me.dtpAccDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpAccDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpAccDate.Size = New System.Drawing.Size(125, 20)
        Me.dtpAccDate.TabIndex = 1
        Me.dtpAccDate.ToolTip = "Please enter the Settlement Date"
        '
        'LblAccDate
        '
        Me.LblAccDate.Location = New System.Drawing.Point(16, 31)
        Me.LblAccDate.Name = "LblAccDate"
        Me.LblAccDate.Size = New System.Drawing.Size(43, 13)
        Me.LblAccDate.TabIndex = 0
        Me.LblAccDate.Text = "Acc Date"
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
        Me.pHeader.Size = New System.Drawing.Size(965, 53)
        Me.pHeader.TabIndex = 40
        '
        'PicLogo
        '
        Me.PicLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(43, 1)
        Me.PicLogo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PicLogo.Size = New System.Drawing.Size(51, 49)
        Me.PicLogo.TabIndex = 4
        '
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Appearance.Options.UseFont = True
        Me.LblHeaderDesc.Appearance.Options.UseForeColor = True
        Me.LblHeaderDesc.Location = New System.Drawing.Point(107, 28)
        Me.LblHeaderDesc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(178, 15)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Unit Registry Rolling Process Screen"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(107, 4)
        Me.LblHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(126, 21)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Settlement Process"
        '
        'UcRPSimpleSettlement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcRPSimpleSettlement"
        Me.Size = New System.Drawing.Size(965, 535)
        CType(Me.gcUnsettleTran, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gccCmbBankAcc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSelectReverse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtpRevDate.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtpRevDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewReversal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GcFilterInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GcFilterInformation.ResumeLayout(False)
        Me.GcFilterInformation.PerformLayout()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcSettleInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GcSettleInfo.ResumeLayout(False)
        Me.GcSettleInfo.PerformLayout()
        CType(Me.CmbAction.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSelectAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpSettleDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpSettleDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcPaymentInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GcPaymentInfo.ResumeLayout(False)
        Me.GcPaymentInfo.PerformLayout()
        CType(Me.lstRemarks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.txtPayRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBackdated.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpAccDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpAccDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcUnsettleTran As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents chkSelect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents gccSCProceed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents gccBankAcc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccFundName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccStockCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccStockName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTradeDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccPayDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents gccFirstrname As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTrnID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccSurname As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccSettCurr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GcPaymentInfo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtpAccDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LblAccDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkBackdated As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnSaveSett As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblPayRef As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPayRef As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblRemarks As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gccCmbBankAcc As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemCalcEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents lstRemarks As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridViewReversal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ChkSelectReverse As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GcRSelectReverse As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcRFund As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcRStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcRDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcRAccDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcRSettleDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcRSettleAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcRBankAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcRFXAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcRSettleID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcRPaymentModeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcREventTrxID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DtpRevDate As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents GcRRevDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcRProdType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcRTrnCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GcRFCProceed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GcFilterInformation As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbFundCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents cmbAgentCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents cmbAccountCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblFundCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblAgentCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblOmnibusAcc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GcSettleInfo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CmbAction As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblAction As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkSelectAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnListTran As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtpSettleDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LblSettlementDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pHeader As System.Windows.Forms.Panel
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl

End Class
