Partial Class UcHomeMultiApproval
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UcHomeMultiApproval))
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
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.grpcOrderDetails = New DevExpress.XtraEditors.GroupControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpEndDate = New DevExpress.XtraEditors.DateEdit()
        Me.btnReject = New DevExpress.XtraEditors.SimpleButton()
        Me.btnApprove = New DevExpress.XtraEditors.SimpleButton()
        Me.chkCheckAll = New DevExpress.XtraEditors.CheckEdit()
        Me.lblAgentCode = New DevExpress.XtraEditors.LabelControl()
        Me.cmbSelection = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblSelection = New DevExpress.XtraEditors.LabelControl()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblFundCode = New DevExpress.XtraEditors.LabelControl()
        Me.lblAccountCode = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAgentCode = New FendarenControls.FendarenLookUpEdit()
        Me.cmbAccountCode = New FendarenControls.FendarenLookUpEdit()
        Me.cmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.dtpStartDate = New DevExpress.XtraEditors.DateEdit()
        Me.grpcOrderList = New DevExpress.XtraEditors.GroupControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gcTrnList = New DevExpress.XtraGrid.GridControl()
        Me.gvTrnList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gccSelect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccPending = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTrnCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccFundFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccFundTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAccountFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccOriFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccNameFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAccountTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccOriTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccNameTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAgentFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAgentTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccqCompanyID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTradeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccSettleDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccSettleDateTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUnits = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccPrices = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccGrossProceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBankChargesAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCharges = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccSalesChargeRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccGSTAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccFullRedemption = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBankAccountNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBreachFlag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBreachDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccApprovalRemarks = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccModeOfTransaction = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccSettleReconKey = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRemarks = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccqTranID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccKeyIn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAccDateTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTotalComm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.lbMsg = New DevExpress.XtraEditors.ListBoxControl()
        Me.pHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.grpcOrderDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpcOrderDetails.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dtpEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCheckAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSelection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpcOrderList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpcOrderList.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl2.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl2.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.Panel2.SuspendLayout()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.gcTrnList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTrnList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbMsg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pHeader
        '
        Me.pHeader.BackColor = System.Drawing.Color.FromArgb(31, 163, 235)
        Me.pHeader.Controls.Add(Me.PicLogo)
        Me.pHeader.Controls.Add(Me.LblHeaderDesc)
        Me.pHeader.Controls.Add(Me.LblHeader)
        Me.pHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pHeader.Location = New System.Drawing.Point(0, 0)
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(1235, 65)
        Me.pHeader.TabIndex = 1
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(50, 1)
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
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(215, 20)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Unit Registry Multi Approval Screen"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(125, 5)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(185, 28)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Multi Approval Screen"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 65)
        Me.SplitContainerControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.grpcOrderDetails)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.grpcOrderList)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1235, 715)
        Me.SplitContainerControl1.SplitterPosition = 332
        Me.SplitContainerControl1.TabIndex = 65
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'grpcOrderDetails
        '
        Me.grpcOrderDetails.Controls.Add(Me.Panel1)
        Me.grpcOrderDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpcOrderDetails.Location = New System.Drawing.Point(0, 0)
        Me.grpcOrderDetails.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpcOrderDetails.Name = "grpcOrderDetails"
        Me.grpcOrderDetails.Size = New System.Drawing.Size(332, 715)
        Me.grpcOrderDetails.TabIndex = 2
        Me.grpcOrderDetails.Text = "Filter"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.btnRefresh)
        Me.Panel1.Controls.Add(Me.btnExcel)
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Controls.Add(Me.dtpEndDate)
        Me.Panel1.Controls.Add(Me.btnReject)
        Me.Panel1.Controls.Add(Me.btnApprove)
        Me.Panel1.Controls.Add(Me.chkCheckAll)
        Me.Panel1.Controls.Add(Me.lblAgentCode)
        Me.Panel1.Controls.Add(Me.cmbSelection)
        Me.Panel1.Controls.Add(Me.lblSelection)
        Me.Panel1.Controls.Add(Me.lblDate)
        Me.Panel1.Controls.Add(Me.lblFundCode)
        Me.Panel1.Controls.Add(Me.lblAccountCode)
        Me.Panel1.Controls.Add(Me.cmbAgentCode)
        Me.Panel1.Controls.Add(Me.cmbAccountCode)
        Me.Panel1.Controls.Add(Me.cmbFundCode)
        Me.Panel1.Controls.Add(Me.dtpStartDate)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(2, 28)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 685)
        Me.Panel1.TabIndex = 2
        '
        'btnRefresh
        '
        Me.btnRefresh.ImageOptions.Image = CType(resources.GetObject("btnRefresh.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRefresh.Location = New System.Drawing.Point(48, 477)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(194, 60)
        ToolTipTitleItem1.Text = "Print to Excel"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Click to Print to Excel"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnRefresh.SuperTip = SuperToolTip1
        Me.btnRefresh.TabIndex = 70
        Me.btnRefresh.Text = "Refresh"
        '
        'btnExcel
        '
        Me.btnExcel.ImageOptions.Image = CType(resources.GetObject("btnExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExcel.Location = New System.Drawing.Point(48, 564)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(194, 60)
        ToolTipTitleItem2.Text = "Print to Excel"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Click to Print to Excel"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnExcel.SuperTip = SuperToolTip2
        Me.btnExcel.TabIndex = 69
        Me.btnExcel.Text = "Excel"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(30, 102)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl1.TabIndex = 67
        Me.LabelControl1.Text = "End Date"
        '
        'dtpEndDate
        '
        Me.dtpEndDate.EditValue = Nothing
        Me.dtpEndDate.Location = New System.Drawing.Point(122, 99)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.dtpEndDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpEndDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpEndDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpEndDate.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem3.Text = "Trade Date"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Please Enter Trade Date (<=)"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.dtpEndDate.SuperTip = SuperToolTip3
        Me.dtpEndDate.TabIndex = 68
        '
        'btnReject
        '
        Me.btnReject.ImageOptions.Image = My.Resources.Fendaren_Delete
        Me.btnReject.Location = New System.Drawing.Point(48, 390)
        Me.btnReject.Name = "btnReject"
        Me.btnReject.Size = New System.Drawing.Size(194, 60)
        ToolTipTitleItem4.Text = "Reject"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Click to Reject Transactions"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnReject.SuperTip = SuperToolTip4
        Me.btnReject.TabIndex = 7
        Me.btnReject.Text = "Reject"
        '
        'btnApprove
        '
        Me.btnApprove.ImageOptions.Image = My.Resources.Fendaren_Approve
        Me.btnApprove.Location = New System.Drawing.Point(48, 299)
        Me.btnApprove.Name = "btnApprove"
        Me.btnApprove.Size = New System.Drawing.Size(194, 60)
        ToolTipTitleItem5.Text = "Approve"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Click to Approve Transactions"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.btnApprove.SuperTip = SuperToolTip5
        Me.btnApprove.TabIndex = 6
        Me.btnApprove.Text = "Approve"
        '
        'chkCheckAll
        '
        Me.chkCheckAll.Location = New System.Drawing.Point(30, 251)
        Me.chkCheckAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkCheckAll.Name = "chkCheckAll"
        Me.chkCheckAll.Properties.Caption = "Check All"
        Me.chkCheckAll.Size = New System.Drawing.Size(94, 21)
        Me.chkCheckAll.TabIndex = 5
        '
        'lblAgentCode
        '
        Me.lblAgentCode.Location = New System.Drawing.Point(30, 209)
        Me.lblAgentCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAgentCode.Name = "lblAgentCode"
        Me.lblAgentCode.Size = New System.Drawing.Size(66, 16)
        Me.lblAgentCode.TabIndex = 66
        Me.lblAgentCode.Text = "Agent Code"
        '
        'cmbSelection
        '
        Me.cmbSelection.Location = New System.Drawing.Point(122, 29)
        Me.cmbSelection.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbSelection.Name = "cmbSelection"
        Me.cmbSelection.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSelection.Properties.Items.AddRange(New Object() {"Approval", "Breach", "Rejection", "All (For Enquiry)"})
        Me.cmbSelection.Size = New System.Drawing.Size(150, 22)
        Me.cmbSelection.TabIndex = 0
        '
        'lblSelection
        '
        Me.lblSelection.Location = New System.Drawing.Point(30, 32)
        Me.lblSelection.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblSelection.Name = "lblSelection"
        Me.lblSelection.Size = New System.Drawing.Size(52, 16)
        Me.lblSelection.TabIndex = 61
        Me.lblSelection.Text = "Selection"
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(30, 76)
        Me.lblDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(58, 16)
        Me.lblDate.TabIndex = 1
        Me.lblDate.Text = "Start Date"
        '
        'lblFundCode
        '
        Me.lblFundCode.Location = New System.Drawing.Point(30, 149)
        Me.lblFundCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblFundCode.Name = "lblFundCode"
        Me.lblFundCode.Size = New System.Drawing.Size(61, 16)
        Me.lblFundCode.TabIndex = 10
        Me.lblFundCode.Text = "Fund Code"
        '
        'lblAccountCode
        '
        Me.lblAccountCode.Location = New System.Drawing.Point(30, 179)
        Me.lblAccountCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAccountCode.Name = "lblAccountCode"
        Me.lblAccountCode.Size = New System.Drawing.Size(78, 16)
        Me.lblAccountCode.TabIndex = 11
        Me.lblAccountCode.Text = "Account Code"
        '
        'cmbAgentCode
        '
        Me.cmbAgentCode.Location = New System.Drawing.Point(122, 205)
        Me.cmbAgentCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbAgentCode.Name = "cmbAgentCode"
        Me.cmbAgentCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbAgentCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbAgentCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbAgentCode.Properties.DropDownRows = 8
        Me.cmbAgentCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbAgentCode.Properties.HotTrackItems = False
        Me.cmbAgentCode.Properties.NullText = ""
        Me.cmbAgentCode.Properties.PopupWidth = 408
        Me.cmbAgentCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbAgentCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbAgentCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbAgentCode.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem6.Text = "Agent Code"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Please Enter Agent Code"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.cmbAgentCode.SuperTip = SuperToolTip6
        Me.cmbAgentCode.TabIndex = 4
        '
        'cmbAccountCode
        '
        Me.cmbAccountCode.Location = New System.Drawing.Point(122, 176)
        Me.cmbAccountCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbAccountCode.Name = "cmbAccountCode"
        Me.cmbAccountCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbAccountCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbAccountCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbAccountCode.Properties.DropDownRows = 8
        Me.cmbAccountCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbAccountCode.Properties.HotTrackItems = False
        Me.cmbAccountCode.Properties.NullText = ""
        Me.cmbAccountCode.Properties.PopupWidth = 408
        Me.cmbAccountCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbAccountCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbAccountCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbAccountCode.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem7.Text = "Account Code"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Please Enter Account Code"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.cmbAccountCode.SuperTip = SuperToolTip7
        Me.cmbAccountCode.TabIndex = 3
        '
        'cmbFundCode
        '
        Me.cmbFundCode.Location = New System.Drawing.Point(122, 147)
        Me.cmbFundCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbFundCode.Name = "cmbFundCode"
        Me.cmbFundCode.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.cmbFundCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbFundCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbFundCode.Properties.DropDownRows = 8
        Me.cmbFundCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFundCode.Properties.HotTrackItems = False
        Me.cmbFundCode.Properties.NullText = ""
        Me.cmbFundCode.Properties.PopupWidth = 408
        Me.cmbFundCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbFundCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFundCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFundCode.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem8.Text = "Fund Code"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Please Enter Fund Code"
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.cmbFundCode.SuperTip = SuperToolTip8
        Me.cmbFundCode.TabIndex = 2
        '
        'dtpStartDate
        '
        Me.dtpStartDate.EditValue = Nothing
        Me.dtpStartDate.Location = New System.Drawing.Point(122, 72)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.dtpStartDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpStartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStartDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpStartDate.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem9.Text = "Trade Date"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Please Enter Trade Date (<=)"
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.dtpStartDate.SuperTip = SuperToolTip9
        Me.dtpStartDate.TabIndex = 1
        '
        'grpcOrderList
        '
        Me.grpcOrderList.Controls.Add(Me.SplitContainerControl2)
        Me.grpcOrderList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpcOrderList.Location = New System.Drawing.Point(0, 0)
        Me.grpcOrderList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpcOrderList.Name = "grpcOrderList"
        Me.grpcOrderList.Size = New System.Drawing.Size(891, 715)
        Me.grpcOrderList.TabIndex = 63
        Me.grpcOrderList.Text = "Transaction Lists"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(2, 28)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.gcTrnList)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.lbMsg)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(887, 685)
        Me.SplitContainerControl2.SplitterPosition = 588
        Me.SplitContainerControl2.TabIndex = 2
        '
        'gcTrnList
        '
        Me.gcTrnList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTrnList.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcTrnList.Location = New System.Drawing.Point(0, 0)
        Me.gcTrnList.MainView = Me.gvTrnList
        Me.gcTrnList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcTrnList.Name = "gcTrnList"
        Me.gcTrnList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.gcTrnList.Size = New System.Drawing.Size(887, 588)
        Me.gcTrnList.TabIndex = 1
        Me.gcTrnList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTrnList})
        '
        'gvTrnList
        '
        Me.gvTrnList.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.gvTrnList.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvTrnList.Appearance.EvenRow.BackColor = System.Drawing.Color.Azure
        Me.gvTrnList.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvTrnList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gccSelect, Me.gccPending, Me.gccStatus, Me.gccTrnCode, Me.gccFundFrom, Me.gccFundTo, Me.gccAccountFrom, Me.gccOriFrom, Me.gccNameFrom, Me.gccAccountTo, Me.gccOriTo, Me.gccNameTo, Me.gccAgentFrom, Me.gccAgentTo, Me.gccqCompanyID, Me.gccTradeDate, Me.gccSettleDate, Me.gccSettleDateTo, Me.gccUnits, Me.gccPrices, Me.gccGrossProceed, Me.gccAmount, Me.gccBankChargesAmt, Me.gccCharges, Me.gccSalesChargeRate, Me.gccGSTAmount, Me.gccFullRedemption, Me.gccBankAccountNo, Me.gccBreachFlag, Me.gccBreachDesc, Me.gccApprovalRemarks, Me.gccModeOfTransaction, Me.gccSettleReconKey, Me.gccRemarks, Me.gccqTranID, Me.gccKeyIn, Me.gccAccDateTo, Me.gccTotalComm})
        Me.gvTrnList.DetailHeight = 431
        Me.gvTrnList.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.gvTrnList.GridControl = Me.gcTrnList
        Me.gvTrnList.GroupCount = 1
        Me.gvTrnList.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "FundFrom", Me.gccFundFrom, "Count={0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Units", Me.gccUnits, "SUM={0:0.##}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GrossProceed", Me.gccGrossProceed, "SUM={0:0.##}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", Me.gccAmount, "SUM={0:0.##}")})
        Me.gvTrnList.Name = "gvTrnList"
        Me.gvTrnList.OptionsBehavior.AutoExpandAllGroups = True
        Me.gvTrnList.OptionsEditForm.PopupEditFormWidth = 933
        Me.gvTrnList.OptionsView.ColumnAutoWidth = False
        Me.gvTrnList.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.gvTrnList.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.gccTrnCode, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'gccSelect
        '
        Me.gccSelect.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccSelect.AppearanceHeader.Options.UseFont = True
        Me.gccSelect.AppearanceHeader.Options.UseTextOptions = True
        Me.gccSelect.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccSelect.Caption = "Select"
        Me.gccSelect.FieldName = "Select"
        Me.gccSelect.MaxWidth = 70
        Me.gccSelect.MinWidth = 70
        Me.gccSelect.Name = "gccSelect"
        Me.gccSelect.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.gccSelect.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "Select", "", "CALC")})
        Me.gccSelect.Visible = True
        Me.gccSelect.VisibleIndex = 0
        Me.gccSelect.Width = 70
        '
        'gccPending
        '
        Me.gccPending.AppearanceCell.Options.UseTextOptions = True
        Me.gccPending.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccPending.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccPending.AppearanceHeader.Options.UseFont = True
        Me.gccPending.AppearanceHeader.Options.UseTextOptions = True
        Me.gccPending.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccPending.Caption = "gccPending"
        Me.gccPending.FieldName = "Pending"
        Me.gccPending.MinWidth = 24
        Me.gccPending.Name = "gccPending"
        Me.gccPending.OptionsColumn.AllowEdit = False
        Me.gccPending.Visible = True
        Me.gccPending.VisibleIndex = 1
        Me.gccPending.Width = 27
        '
        'gccStatus
        '
        Me.gccStatus.AppearanceCell.Options.UseTextOptions = True
        Me.gccStatus.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccStatus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccStatus.AppearanceHeader.Options.UseFont = True
        Me.gccStatus.AppearanceHeader.Options.UseTextOptions = True
        Me.gccStatus.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccStatus.Caption = "gccStatus"
        Me.gccStatus.FieldName = "Status"
        Me.gccStatus.MinWidth = 24
        Me.gccStatus.Name = "gccStatus"
        Me.gccStatus.OptionsColumn.AllowEdit = False
        Me.gccStatus.Visible = True
        Me.gccStatus.VisibleIndex = 2
        Me.gccStatus.Width = 37
        '
        'gccTrnCode
        '
        Me.gccTrnCode.AppearanceCell.Options.UseTextOptions = True
        Me.gccTrnCode.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccTrnCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccTrnCode.AppearanceHeader.Options.UseFont = True
        Me.gccTrnCode.AppearanceHeader.Options.UseTextOptions = True
        Me.gccTrnCode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccTrnCode.Caption = "gccTrnCode"
        Me.gccTrnCode.FieldName = "TrnCode"
        Me.gccTrnCode.MinWidth = 24
        Me.gccTrnCode.Name = "gccTrnCode"
        Me.gccTrnCode.OptionsColumn.AllowEdit = False
        Me.gccTrnCode.Visible = True
        Me.gccTrnCode.VisibleIndex = 3
        Me.gccTrnCode.Width = 38
        '
        'gccFundFrom
        '
        Me.gccFundFrom.AppearanceCell.Options.UseTextOptions = True
        Me.gccFundFrom.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccFundFrom.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccFundFrom.AppearanceHeader.Options.UseFont = True
        Me.gccFundFrom.AppearanceHeader.Options.UseTextOptions = True
        Me.gccFundFrom.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccFundFrom.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.gccFundFrom.Caption = "gccFundFrom"
        Me.gccFundFrom.FieldName = "FundFrom"
        Me.gccFundFrom.MinWidth = 24
        Me.gccFundFrom.Name = "gccFundFrom"
        Me.gccFundFrom.OptionsColumn.AllowEdit = False
        Me.gccFundFrom.Visible = True
        Me.gccFundFrom.VisibleIndex = 3
        Me.gccFundFrom.Width = 28
        '
        'gccFundTo
        '
        Me.gccFundTo.AppearanceCell.Options.UseTextOptions = True
        Me.gccFundTo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccFundTo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccFundTo.AppearanceHeader.Options.UseFont = True
        Me.gccFundTo.AppearanceHeader.Options.UseTextOptions = True
        Me.gccFundTo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccFundTo.Caption = "gccFundTo"
        Me.gccFundTo.FieldName = "FundTo"
        Me.gccFundTo.MinWidth = 24
        Me.gccFundTo.Name = "gccFundTo"
        Me.gccFundTo.OptionsColumn.AllowEdit = False
        Me.gccFundTo.Visible = True
        Me.gccFundTo.VisibleIndex = 4
        Me.gccFundTo.Width = 30
        '
        'gccAccountFrom
        '
        Me.gccAccountFrom.AppearanceCell.Options.UseTextOptions = True
        Me.gccAccountFrom.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccAccountFrom.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccAccountFrom.AppearanceHeader.Options.UseFont = True
        Me.gccAccountFrom.AppearanceHeader.Options.UseTextOptions = True
        Me.gccAccountFrom.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccAccountFrom.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.gccAccountFrom.Caption = "gccAccountFrom"
        Me.gccAccountFrom.FieldName = "AccountFrom"
        Me.gccAccountFrom.MinWidth = 24
        Me.gccAccountFrom.Name = "gccAccountFrom"
        Me.gccAccountFrom.OptionsColumn.AllowEdit = False
        Me.gccAccountFrom.Visible = True
        Me.gccAccountFrom.VisibleIndex = 5
        Me.gccAccountFrom.Width = 30
        '
        'gccOriFrom
        '
        Me.gccOriFrom.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccOriFrom.AppearanceHeader.Options.UseFont = True
        Me.gccOriFrom.AppearanceHeader.Options.UseTextOptions = True
        Me.gccOriFrom.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccOriFrom.Caption = "gccOriFrom"
        Me.gccOriFrom.FieldName = "OriFrom"
        Me.gccOriFrom.MinWidth = 24
        Me.gccOriFrom.Name = "gccOriFrom"
        Me.gccOriFrom.OptionsColumn.AllowEdit = False
        Me.gccOriFrom.Visible = True
        Me.gccOriFrom.VisibleIndex = 6
        Me.gccOriFrom.Width = 94
        '
        'gccNameFrom
        '
        Me.gccNameFrom.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccNameFrom.AppearanceHeader.Options.UseFont = True
        Me.gccNameFrom.Caption = "gccNameFrom"
        Me.gccNameFrom.FieldName = "NameFrom"
        Me.gccNameFrom.MinWidth = 24
        Me.gccNameFrom.Name = "gccNameFrom"
        Me.gccNameFrom.OptionsColumn.AllowEdit = False
        Me.gccNameFrom.Visible = True
        Me.gccNameFrom.VisibleIndex = 7
        Me.gccNameFrom.Width = 94
        '
        'gccAccountTo
        '
        Me.gccAccountTo.AppearanceCell.Options.UseTextOptions = True
        Me.gccAccountTo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccAccountTo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccAccountTo.AppearanceHeader.Options.UseFont = True
        Me.gccAccountTo.AppearanceHeader.Options.UseTextOptions = True
        Me.gccAccountTo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccAccountTo.Caption = "gccAccountTo"
        Me.gccAccountTo.FieldName = "AccountTo"
        Me.gccAccountTo.MinWidth = 24
        Me.gccAccountTo.Name = "gccAccountTo"
        Me.gccAccountTo.OptionsColumn.AllowEdit = False
        Me.gccAccountTo.Visible = True
        Me.gccAccountTo.VisibleIndex = 8
        Me.gccAccountTo.Width = 30
        '
        'gccOriTo
        '
        Me.gccOriTo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccOriTo.AppearanceHeader.Options.UseFont = True
        Me.gccOriTo.AppearanceHeader.Options.UseTextOptions = True
        Me.gccOriTo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccOriTo.Caption = "gccOriTo"
        Me.gccOriTo.FieldName = "OriTo"
        Me.gccOriTo.MinWidth = 24
        Me.gccOriTo.Name = "gccOriTo"
        Me.gccOriTo.OptionsColumn.AllowEdit = False
        Me.gccOriTo.Visible = True
        Me.gccOriTo.VisibleIndex = 9
        Me.gccOriTo.Width = 94
        '
        'gccNameTo
        '
        Me.gccNameTo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccNameTo.AppearanceHeader.Options.UseFont = True
        Me.gccNameTo.Caption = "gccNameTo"
        Me.gccNameTo.FieldName = "NameTo"
        Me.gccNameTo.MinWidth = 24
        Me.gccNameTo.Name = "gccNameTo"
        Me.gccNameTo.OptionsColumn.AllowEdit = False
        Me.gccNameTo.Visible = True
        Me.gccNameTo.VisibleIndex = 10
        Me.gccNameTo.Width = 94
        '
        'gccAgentFrom
        '
        Me.gccAgentFrom.AppearanceCell.Options.UseTextOptions = True
        Me.gccAgentFrom.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccAgentFrom.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccAgentFrom.AppearanceHeader.Options.UseFont = True
        Me.gccAgentFrom.AppearanceHeader.Options.UseTextOptions = True
        Me.gccAgentFrom.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccAgentFrom.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.gccAgentFrom.Caption = "gccAgentFrom"
        Me.gccAgentFrom.FieldName = "AgentFrom"
        Me.gccAgentFrom.MinWidth = 24
        Me.gccAgentFrom.Name = "gccAgentFrom"
        Me.gccAgentFrom.OptionsColumn.AllowEdit = False
        Me.gccAgentFrom.Visible = True
        Me.gccAgentFrom.VisibleIndex = 11
        Me.gccAgentFrom.Width = 30
        '
        'gccAgentTo
        '
        Me.gccAgentTo.AppearanceCell.Options.UseTextOptions = True
        Me.gccAgentTo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccAgentTo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccAgentTo.AppearanceHeader.Options.UseFont = True
        Me.gccAgentTo.AppearanceHeader.Options.UseTextOptions = True
        Me.gccAgentTo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccAgentTo.Caption = "gccAgentTo"
        Me.gccAgentTo.FieldName = "AgentTo"
        Me.gccAgentTo.MinWidth = 24
        Me.gccAgentTo.Name = "gccAgentTo"
        Me.gccAgentTo.OptionsColumn.AllowEdit = False
        Me.gccAgentTo.Visible = True
        Me.gccAgentTo.VisibleIndex = 12
        Me.gccAgentTo.Width = 30
        '
        'gccqCompanyID
        '
        Me.gccqCompanyID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccqCompanyID.AppearanceHeader.Options.UseFont = True
        Me.gccqCompanyID.Caption = "gccqCompanyID"
        Me.gccqCompanyID.FieldName = "qCompanyID"
        Me.gccqCompanyID.MinWidth = 24
        Me.gccqCompanyID.Name = "gccqCompanyID"
        Me.gccqCompanyID.OptionsColumn.AllowEdit = False
        Me.gccqCompanyID.Visible = True
        Me.gccqCompanyID.VisibleIndex = 13
        Me.gccqCompanyID.Width = 94
        '
        'gccTradeDate
        '
        Me.gccTradeDate.AppearanceCell.Options.UseTextOptions = True
        Me.gccTradeDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccTradeDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccTradeDate.AppearanceHeader.Options.UseFont = True
        Me.gccTradeDate.AppearanceHeader.Options.UseTextOptions = True
        Me.gccTradeDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccTradeDate.Caption = "gccTradeDate"
        Me.gccTradeDate.FieldName = "TradeDate"
        Me.gccTradeDate.MinWidth = 24
        Me.gccTradeDate.Name = "gccTradeDate"
        Me.gccTradeDate.OptionsColumn.AllowEdit = False
        Me.gccTradeDate.Visible = True
        Me.gccTradeDate.VisibleIndex = 14
        Me.gccTradeDate.Width = 30
        '
        'gccSettleDate
        '
        Me.gccSettleDate.AppearanceCell.Options.UseTextOptions = True
        Me.gccSettleDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccSettleDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccSettleDate.AppearanceHeader.Options.UseFont = True
        Me.gccSettleDate.AppearanceHeader.Options.UseTextOptions = True
        Me.gccSettleDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccSettleDate.Caption = "gccSettleDate"
        Me.gccSettleDate.FieldName = "SettleDate"
        Me.gccSettleDate.MinWidth = 23
        Me.gccSettleDate.Name = "gccSettleDate"
        Me.gccSettleDate.OptionsColumn.AllowEdit = False
        Me.gccSettleDate.Visible = True
        Me.gccSettleDate.VisibleIndex = 16
        Me.gccSettleDate.Width = 87
        '
        'gccSettleDateTo
        '
        Me.gccSettleDateTo.AppearanceCell.Options.UseTextOptions = True
        Me.gccSettleDateTo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccSettleDateTo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccSettleDateTo.AppearanceHeader.Options.UseFont = True
        Me.gccSettleDateTo.AppearanceHeader.Options.UseTextOptions = True
        Me.gccSettleDateTo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccSettleDateTo.Caption = "gccSettleDateTo"
        Me.gccSettleDateTo.FieldName = "SettleDateTo"
        Me.gccSettleDateTo.MinWidth = 23
        Me.gccSettleDateTo.Name = "gccSettleDateTo"
        Me.gccSettleDateTo.OptionsColumn.AllowEdit = False
        Me.gccSettleDateTo.Visible = True
        Me.gccSettleDateTo.VisibleIndex = 17
        Me.gccSettleDateTo.Width = 87
        '
        'gccUnits
        '
        Me.gccUnits.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccUnits.AppearanceHeader.Options.UseFont = True
        Me.gccUnits.AppearanceHeader.Options.UseTextOptions = True
        Me.gccUnits.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccUnits.Caption = "gccUnits"
        Me.gccUnits.DisplayFormat.FormatString = "n4"
        Me.gccUnits.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gccUnits.FieldName = "Units"
        Me.gccUnits.MinWidth = 24
        Me.gccUnits.Name = "gccUnits"
        Me.gccUnits.OptionsColumn.AllowEdit = False
        Me.gccUnits.Visible = True
        Me.gccUnits.VisibleIndex = 15
        Me.gccUnits.Width = 30
        '
        'gccPrices
        '
        Me.gccPrices.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccPrices.AppearanceHeader.Options.UseFont = True
        Me.gccPrices.AppearanceHeader.Options.UseTextOptions = True
        Me.gccPrices.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccPrices.Caption = "gccPrices"
        Me.gccPrices.DisplayFormat.FormatString = "n4"
        Me.gccPrices.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gccPrices.FieldName = "Prices"
        Me.gccPrices.MinWidth = 24
        Me.gccPrices.Name = "gccPrices"
        Me.gccPrices.OptionsColumn.AllowEdit = False
        Me.gccPrices.Visible = True
        Me.gccPrices.VisibleIndex = 18
        Me.gccPrices.Width = 30
        '
        'gccGrossProceed
        '
        Me.gccGrossProceed.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccGrossProceed.AppearanceHeader.Options.UseFont = True
        Me.gccGrossProceed.AppearanceHeader.Options.UseTextOptions = True
        Me.gccGrossProceed.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccGrossProceed.Caption = "gccGrossProceed"
        Me.gccGrossProceed.DisplayFormat.FormatString = "n2"
        Me.gccGrossProceed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gccGrossProceed.FieldName = "GrossProceed"
        Me.gccGrossProceed.MinWidth = 23
        Me.gccGrossProceed.Name = "gccGrossProceed"
        Me.gccGrossProceed.OptionsColumn.AllowEdit = False
        Me.gccGrossProceed.Visible = True
        Me.gccGrossProceed.VisibleIndex = 19
        '
        'gccAmount
        '
        Me.gccAmount.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccAmount.AppearanceHeader.Options.UseFont = True
        Me.gccAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.gccAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccAmount.Caption = "gccAmount"
        Me.gccAmount.DisplayFormat.FormatString = "n2"
        Me.gccAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gccAmount.FieldName = "Amount"
        Me.gccAmount.MinWidth = 24
        Me.gccAmount.Name = "gccAmount"
        Me.gccAmount.OptionsColumn.AllowEdit = False
        Me.gccAmount.Visible = True
        Me.gccAmount.VisibleIndex = 20
        Me.gccAmount.Width = 94
        '
        'gccBankChargesAmt
        '
        Me.gccBankChargesAmt.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccBankChargesAmt.AppearanceHeader.Options.UseFont = True
        Me.gccBankChargesAmt.AppearanceHeader.Options.UseTextOptions = True
        Me.gccBankChargesAmt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccBankChargesAmt.Caption = "gccBankChargesAmt"
        Me.gccBankChargesAmt.DisplayFormat.FormatString = "n2"
        Me.gccBankChargesAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gccBankChargesAmt.FieldName = "BankChargesAmt"
        Me.gccBankChargesAmt.MinWidth = 23
        Me.gccBankChargesAmt.Name = "gccBankChargesAmt"
        Me.gccBankChargesAmt.OptionsColumn.AllowEdit = False
        Me.gccBankChargesAmt.Visible = True
        Me.gccBankChargesAmt.VisibleIndex = 21
        Me.gccBankChargesAmt.Width = 87
        '
        'gccCharges
        '
        Me.gccCharges.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccCharges.AppearanceHeader.Options.UseFont = True
        Me.gccCharges.AppearanceHeader.Options.UseTextOptions = True
        Me.gccCharges.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccCharges.Caption = "gccCharges"
        Me.gccCharges.DisplayFormat.FormatString = "n2"
        Me.gccCharges.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gccCharges.FieldName = "Charges"
        Me.gccCharges.MinWidth = 24
        Me.gccCharges.Name = "gccCharges"
        Me.gccCharges.OptionsColumn.AllowEdit = False
        Me.gccCharges.Visible = True
        Me.gccCharges.VisibleIndex = 22
        Me.gccCharges.Width = 30
        '
        'gccSalesChargeRate
        '
        Me.gccSalesChargeRate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccSalesChargeRate.AppearanceHeader.Options.UseFont = True
        Me.gccSalesChargeRate.Caption = "gccSalesChargeRate"
        Me.gccSalesChargeRate.DisplayFormat.FormatString = "n6"
        Me.gccSalesChargeRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gccSalesChargeRate.FieldName = "SalesChargeRate"
        Me.gccSalesChargeRate.MinWidth = 24
        Me.gccSalesChargeRate.Name = "gccSalesChargeRate"
        Me.gccSalesChargeRate.OptionsColumn.AllowEdit = False
        Me.gccSalesChargeRate.Visible = True
        Me.gccSalesChargeRate.VisibleIndex = 23
        Me.gccSalesChargeRate.Width = 94
        '
        'gccGSTAmount
        '
        Me.gccGSTAmount.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccGSTAmount.AppearanceHeader.Options.UseFont = True
        Me.gccGSTAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.gccGSTAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccGSTAmount.Caption = "gccGSTAmount"
        Me.gccGSTAmount.DisplayFormat.FormatString = "n2"
        Me.gccGSTAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.gccGSTAmount.FieldName = "GSTAmount"
        Me.gccGSTAmount.MinWidth = 23
        Me.gccGSTAmount.Name = "gccGSTAmount"
        Me.gccGSTAmount.OptionsColumn.AllowEdit = False
        Me.gccGSTAmount.Visible = True
        Me.gccGSTAmount.VisibleIndex = 24
        Me.gccGSTAmount.Width = 87
        '
        'gccFullRedemption
        '
        Me.gccFullRedemption.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccFullRedemption.AppearanceHeader.Options.UseFont = True
        Me.gccFullRedemption.AppearanceHeader.Options.UseTextOptions = True
        Me.gccFullRedemption.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccFullRedemption.Caption = "gccFullRedemption"
        Me.gccFullRedemption.FieldName = "FullRedemption"
        Me.gccFullRedemption.MinWidth = 23
        Me.gccFullRedemption.Name = "gccFullRedemption"
        Me.gccFullRedemption.OptionsColumn.AllowEdit = False
        Me.gccFullRedemption.Visible = True
        Me.gccFullRedemption.VisibleIndex = 25
        Me.gccFullRedemption.Width = 87
        '
        'gccBankAccountNo
        '
        Me.gccBankAccountNo.AppearanceCell.Options.UseTextOptions = True
        Me.gccBankAccountNo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccBankAccountNo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccBankAccountNo.AppearanceHeader.Options.UseFont = True
        Me.gccBankAccountNo.AppearanceHeader.Options.UseTextOptions = True
        Me.gccBankAccountNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccBankAccountNo.Caption = "gccBankAccountNo"
        Me.gccBankAccountNo.FieldName = "BankAccountNo"
        Me.gccBankAccountNo.MinWidth = 24
        Me.gccBankAccountNo.Name = "gccBankAccountNo"
        Me.gccBankAccountNo.OptionsColumn.AllowEdit = False
        Me.gccBankAccountNo.Visible = True
        Me.gccBankAccountNo.VisibleIndex = 26
        Me.gccBankAccountNo.Width = 30
        '
        'gccBreachFlag
        '
        Me.gccBreachFlag.AppearanceCell.Options.UseTextOptions = True
        Me.gccBreachFlag.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccBreachFlag.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccBreachFlag.AppearanceHeader.Options.UseFont = True
        Me.gccBreachFlag.AppearanceHeader.Options.UseTextOptions = True
        Me.gccBreachFlag.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccBreachFlag.Caption = "gccBreachFlag"
        Me.gccBreachFlag.FieldName = "BreachFlag"
        Me.gccBreachFlag.MinWidth = 24
        Me.gccBreachFlag.Name = "gccBreachFlag"
        Me.gccBreachFlag.OptionsColumn.AllowEdit = False
        Me.gccBreachFlag.Visible = True
        Me.gccBreachFlag.VisibleIndex = 27
        Me.gccBreachFlag.Width = 30
        '
        'gccBreachDesc
        '
        Me.gccBreachDesc.AppearanceCell.BackColor = System.Drawing.Color.Transparent
        Me.gccBreachDesc.AppearanceCell.Options.UseBackColor = True
        Me.gccBreachDesc.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccBreachDesc.AppearanceHeader.Options.UseFont = True
        Me.gccBreachDesc.AppearanceHeader.Options.UseTextOptions = True
        Me.gccBreachDesc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccBreachDesc.Caption = "gccBreachDesc"
        Me.gccBreachDesc.FieldName = "BreachDesc"
        Me.gccBreachDesc.MinWidth = 24
        Me.gccBreachDesc.Name = "gccBreachDesc"
        Me.gccBreachDesc.OptionsColumn.AllowEdit = False
        Me.gccBreachDesc.Visible = True
        Me.gccBreachDesc.VisibleIndex = 28
        Me.gccBreachDesc.Width = 92
        '
        'gccApprovalRemarks
        '
        Me.gccApprovalRemarks.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gccApprovalRemarks.AppearanceCell.Options.UseBackColor = True
        Me.gccApprovalRemarks.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccApprovalRemarks.AppearanceHeader.Options.UseFont = True
        Me.gccApprovalRemarks.AppearanceHeader.Options.UseTextOptions = True
        Me.gccApprovalRemarks.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccApprovalRemarks.Caption = "gccApprovalRemarks"
        Me.gccApprovalRemarks.FieldName = "ApprovalRemarks"
        Me.gccApprovalRemarks.MinWidth = 24
        Me.gccApprovalRemarks.Name = "gccApprovalRemarks"
        Me.gccApprovalRemarks.Visible = True
        Me.gccApprovalRemarks.VisibleIndex = 29
        Me.gccApprovalRemarks.Width = 80
        '
        'gccModeOfTransaction
        '
        Me.gccModeOfTransaction.AppearanceCell.Options.UseBackColor = True
        Me.gccModeOfTransaction.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccModeOfTransaction.AppearanceHeader.Options.UseFont = True
        Me.gccModeOfTransaction.Caption = "gccModeOfTransaction"
        Me.gccModeOfTransaction.FieldName = "ModeOfTransaction"
        Me.gccModeOfTransaction.MinWidth = 23
        Me.gccModeOfTransaction.Name = "gccModeOfTransaction"
        Me.gccModeOfTransaction.OptionsColumn.AllowEdit = False
        Me.gccModeOfTransaction.Visible = True
        Me.gccModeOfTransaction.VisibleIndex = 30
        Me.gccModeOfTransaction.Width = 87
        '
        'gccSettleReconKey
        '
        Me.gccSettleReconKey.AppearanceCell.BackColor = System.Drawing.Color.Transparent
        Me.gccSettleReconKey.AppearanceCell.Options.UseBackColor = True
        Me.gccSettleReconKey.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccSettleReconKey.AppearanceHeader.Options.UseFont = True
        Me.gccSettleReconKey.AppearanceHeader.Options.UseTextOptions = True
        Me.gccSettleReconKey.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccSettleReconKey.Caption = "gccSettleReconKey"
        Me.gccSettleReconKey.FieldName = "SettleReconKey"
        Me.gccSettleReconKey.MinWidth = 24
        Me.gccSettleReconKey.Name = "gccSettleReconKey"
        Me.gccSettleReconKey.Visible = True
        Me.gccSettleReconKey.VisibleIndex = 31
        Me.gccSettleReconKey.Width = 80
        '
        'gccRemarks
        '
        Me.gccRemarks.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gccRemarks.AppearanceCell.Options.UseBackColor = True
        Me.gccRemarks.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccRemarks.AppearanceHeader.Options.UseFont = True
        Me.gccRemarks.AppearanceHeader.Options.UseTextOptions = True
        Me.gccRemarks.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gccRemarks.Caption = "gccRemarks"
        Me.gccRemarks.FieldName = "Remarks"
        Me.gccRemarks.MinWidth = 24
        Me.gccRemarks.Name = "gccRemarks"
        Me.gccRemarks.Visible = True
        Me.gccRemarks.VisibleIndex = 32
        Me.gccRemarks.Width = 84
        '
        'gccqTranID
        '
        Me.gccqTranID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccqTranID.AppearanceHeader.Options.UseFont = True
        Me.gccqTranID.Caption = "gccqTranID"
        Me.gccqTranID.FieldName = "qTranID"
        Me.gccqTranID.MinWidth = 24
        Me.gccqTranID.Name = "gccqTranID"
        Me.gccqTranID.Width = 94
        '
        'gccKeyIn
        '
        Me.gccKeyIn.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccKeyIn.AppearanceHeader.Options.UseFont = True
        Me.gccKeyIn.Caption = "gccKeyIn"
        Me.gccKeyIn.FieldName = "FirstName"
        Me.gccKeyIn.MinWidth = 25
        Me.gccKeyIn.Name = "gccKeyIn"
        Me.gccKeyIn.Width = 44
        '
        'gccAccDateTo
        '
        Me.gccAccDateTo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccAccDateTo.AppearanceHeader.Options.UseFont = True
        Me.gccAccDateTo.Caption = "gccAccDateTo"
        Me.gccAccDateTo.FieldName = "AccDateTo"
        Me.gccAccDateTo.MinWidth = 25
        Me.gccAccDateTo.Name = "gccAccDateTo"
        Me.gccAccDateTo.Width = 44
        '
        'gccTotalComm
        '
        Me.gccTotalComm.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccTotalComm.AppearanceHeader.Options.UseFont = True
        Me.gccTotalComm.Caption = "gccTotalComm"
        Me.gccTotalComm.FieldName = "TotalComm"
        Me.gccTotalComm.MinWidth = 25
        Me.gccTotalComm.Name = "gccTotalComm"
        Me.gccTotalComm.Width = 44
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'lbMsg
        '
        Me.lbMsg.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lbMsg.Appearance.Options.UseFont = True
        Me.lbMsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbMsg.Location = New System.Drawing.Point(0, 0)
        Me.lbMsg.Name = "lbMsg"
        Me.lbMsg.Size = New System.Drawing.Size(887, 85)
        Me.lbMsg.TabIndex = 0
        '
        'UcHomeMultiApproval
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcHomeMultiApproval"
        Me.Size = New System.Drawing.Size(1235, 780)
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.grpcOrderDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpcOrderDetails.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dtpEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCheckAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSelection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpcOrderList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpcOrderList.ResumeLayout(False)
        CType(Me.SplitContainerControl2.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl2.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.gcTrnList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTrnList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbMsg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pHeader As System.Windows.Forms.Panel
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents grpcOrderDetails As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpEndDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnReject As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnApprove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkCheckAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblAgentCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbSelection As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblSelection As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFundCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAccountCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAgentCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents cmbAccountCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents cmbFundCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents dtpStartDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents grpcOrderList As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents gcTrnList As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTrnList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gccSelect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccPending As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTrnCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccFundFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccFundTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAccountFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccOriFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccNameFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAccountTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccOriTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccNameTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAgentFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAgentTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccqCompanyID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTradeDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccSettleDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccSettleDateTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccUnits As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccPrices As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccGrossProceed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccBankChargesAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccCharges As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccSalesChargeRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccGSTAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccFullRedemption As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccBankAccountNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccBreachFlag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccBreachDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccApprovalRemarks As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccModeOfTransaction As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccSettleReconKey As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccRemarks As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccqTranID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccKeyIn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAccDateTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTotalComm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents lbMsg As DevExpress.XtraEditors.ListBoxControl

End Class
