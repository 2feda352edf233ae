Partial Class UcHomeExternalUploadTrn
    Inherits DevExpress.XtraEditors.XtraUserControl


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.groupcontrol = New DevExpress.XtraEditors.GroupControl()
        Me.lblSelection = New DevExpress.XtraEditors.LabelControl()
        Me.RadioExcel = New System.Windows.Forms.RadioButton()
        Me.RadioEPF = New System.Windows.Forms.RadioButton()
        Me.PanelExcelUpload = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.ButtonEditPath = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtFileName = New DevExpress.XtraEditors.TextEdit()
        Me.BtnGenUploadFile = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSelectFile = New DevExpress.XtraEditors.LabelControl()
        Me.ButtonEditUpload = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnUpload = New DevExpress.XtraEditors.SimpleButton()
        Me.LblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.BtnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabC = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPageUploadedTrns = New DevExpress.XtraTab.XtraTabPage()
        Me.gcUploaded = New DevExpress.XtraGrid.GridControl()
        Me.gvUploadedTrn = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RptDelete = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.XtraTabPageCreatedAcc = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControlNewAcc = New DevExpress.XtraGrid.GridControl()
        Me.GridViewNewAccount = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPageEPF = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControlEPF = New DevExpress.XtraGrid.GridControl()
        Me.GridViewEPF = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.gccDelete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBreachDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccOrderID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAccountCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTrnCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAgentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccPlanCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCampaignCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccChargecode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccSettleMethod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccOrderUnits = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccOrderPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccGrossProceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTradeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccValueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccExpSettleDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccActSettleDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBankChargesAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUPFrCharAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCpgUpFrAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUpfrontRebate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccGSTAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUPFrCharRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBaseCommAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCpgCommAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBaseCommRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCommAdj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccNetProceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccSettleReconKey = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTransMode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCommGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBankAccountNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAccountCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColClientCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAgentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColCompanyID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColRPDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColRPAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColJoint = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.groupcontrol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupcontrol.SuspendLayout()
        Me.PanelExcelUpload.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.ButtonEditPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFileName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonEditUpload.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabC.SuspendLayout()
        CType(Me.gcUploaded, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvUploadedTrn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlNewAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewNewAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlEPF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewEPF, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.pHeader.Size = New System.Drawing.Size(1000, 53)
        Me.pHeader.TabIndex = 0
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(43, 1)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(51, 49)
        Me.PicLogo.TabIndex = 2
        '
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Appearance.Options.UseFont = True
        Me.LblHeaderDesc.Appearance.Options.UseForeColor = True
        Me.LblHeaderDesc.Location = New System.Drawing.Point(107, 28)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(220, 15)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Upload orders from an Excel or EPF file"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(107, 4)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(160, 21)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "External Upload"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 53)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.groupcontrol)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.XtraTabC)
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1000, 547)
        Me.SplitContainerControl1.SplitterPosition = 270
        Me.SplitContainerControl1.TabIndex = 1
        '
        'groupcontrol
        '
        Me.groupcontrol.Controls.Add(Me.lblSelection)
        Me.groupcontrol.Controls.Add(Me.RadioExcel)
        Me.groupcontrol.Controls.Add(Me.RadioEPF)
        Me.groupcontrol.Controls.Add(Me.PanelExcelUpload)
        Me.groupcontrol.Controls.Add(Me.lblSelectFile)
        Me.groupcontrol.Controls.Add(Me.ButtonEditUpload)
        Me.groupcontrol.Controls.Add(Me.btnUpload)
        Me.groupcontrol.Controls.Add(Me.LblStatus)
        Me.groupcontrol.Controls.Add(Me.BtnUpdate)
        Me.groupcontrol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupcontrol.Location = New System.Drawing.Point(0, 0)
        Me.groupcontrol.Name = "groupcontrol"
        Me.groupcontrol.Size = New System.Drawing.Size(270, 547)
        Me.groupcontrol.TabIndex = 0
        Me.groupcontrol.Text = "Order Upload"
        '
        'lblSelection
        '
        Me.lblSelection.Location = New System.Drawing.Point(10, 32)
        Me.lblSelection.Name = "lblSelection"
        Me.lblSelection.Size = New System.Drawing.Size(70, 13)
        Me.lblSelection.TabIndex = 0
        Me.lblSelection.Text = "Upload Mode :"
        '
        'RadioExcel
        '
        Me.RadioExcel.Location = New System.Drawing.Point(10, 50)
        Me.RadioExcel.Name = "RadioExcel"
        Me.RadioExcel.Size = New System.Drawing.Size(80, 20)
        Me.RadioExcel.TabIndex = 1
        Me.RadioExcel.Text = "Excel"
        '
        'RadioEPF
        '
        Me.RadioEPF.Location = New System.Drawing.Point(100, 50)
        Me.RadioEPF.Name = "RadioEPF"
        Me.RadioEPF.Size = New System.Drawing.Size(100, 20)
        Me.RadioEPF.TabIndex = 2
        Me.RadioEPF.Text = "EPF (CSV)"
        '
        'PanelExcelUpload
        '
        Me.PanelExcelUpload.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelExcelUpload.Location = New System.Drawing.Point(5, 75)
        Me.PanelExcelUpload.Name = "PanelExcelUpload"
        Me.PanelExcelUpload.Size = New System.Drawing.Size(255, 120)
        Me.PanelExcelUpload.TabIndex = 3
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblDate, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonEditPath, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFileName, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnGenUploadFile, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(255, 120)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblDate
        '
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(100, 13)
        Me.lblDate.TabIndex = 0
        Me.lblDate.Text = "Select Excel File :"
        '
        'ButtonEditPath
        '
        Me.ButtonEditPath.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEditPath.Name = "ButtonEditPath"
        Me.ButtonEditPath.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ButtonEditPath.TabIndex = 1
        '
        'txtFileName
        '
        Me.txtFileName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Properties.ReadOnly = True
        Me.txtFileName.TabIndex = 2
        '
        'BtnGenUploadFile
        '
        Me.BtnGenUploadFile.Name = "BtnGenUploadFile"
        Me.BtnGenUploadFile.Size = New System.Drawing.Size(160, 28)
        Me.BtnGenUploadFile.TabIndex = 3
        Me.BtnGenUploadFile.Text = "Generate Upload Template"
        '
        'lblSelectFile
        '
        Me.lblSelectFile.Location = New System.Drawing.Point(10, 80)
        Me.lblSelectFile.Name = "lblSelectFile"
        Me.lblSelectFile.Size = New System.Drawing.Size(100, 13)
        Me.lblSelectFile.TabIndex = 4
        Me.lblSelectFile.Text = "Select EPF File :"
        '
        'ButtonEditUpload
        '
        Me.ButtonEditUpload.Location = New System.Drawing.Point(8, 98)
        Me.ButtonEditUpload.Name = "ButtonEditUpload"
        Me.ButtonEditUpload.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ButtonEditUpload.Size = New System.Drawing.Size(250, 20)
        Me.ButtonEditUpload.TabIndex = 5
        '
        'btnUpload
        '
        Me.btnUpload.ImageOptions.Image = My.Resources.Resources.Fendaren_Upload
        Me.btnUpload.Location = New System.Drawing.Point(10, 210)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(148, 31)
        Me.btnUpload.TabIndex = 6
        Me.btnUpload.Text = "Upload && Preview"
        '
        'LblStatus
        '
        Me.LblStatus.Location = New System.Drawing.Point(10, 250)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(150, 13)
        Me.LblStatus.TabIndex = 7
        Me.LblStatus.Text = "Uploaded: "
        '
        'BtnUpdate
        '
        Me.BtnUpdate.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnUpdate.Location = New System.Drawing.Point(10, 275)
        Me.BtnUpdate.Name = "BtnUpdate"
        Me.BtnUpdate.Size = New System.Drawing.Size(148, 31)
        Me.BtnUpdate.TabIndex = 8
        Me.BtnUpdate.Text = "Post Orders"
        '
        'XtraTabC
        '
        Me.XtraTabC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabC.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabC.Name = "XtraTabC"
        Me.XtraTabC.SelectedTabPage = Me.XtraTabPageUploadedTrns
        Me.XtraTabC.Size = New System.Drawing.Size(725, 547)
        Me.XtraTabC.TabIndex = 0
        Me.XtraTabC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPageUploadedTrns, Me.XtraTabPageCreatedAcc})
        '
        'XtraTabPageUploadedTrns
        '
        Me.XtraTabPageUploadedTrns.Controls.Add(Me.gcUploaded)
        Me.XtraTabPageUploadedTrns.Name = "XtraTabPageUploadedTrns"
        Me.XtraTabPageUploadedTrns.Text = "Uploaded Transactions"
        '
        'gcUploaded
        '
        Me.gcUploaded.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcUploaded.MainView = Me.gvUploadedTrn
        Me.gcUploaded.Name = "gcUploaded"
        Me.gcUploaded.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RptDelete})
        Me.gcUploaded.TabIndex = 0
        Me.gcUploaded.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvUploadedTrn})
        '
        'gvUploadedTrn
        '
        Me.gvUploadedTrn.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gccDelete, Me.gccStatus, Me.gccBreachDesc, Me.gccOrderID, Me.gccAccountCode, Me.gccFundCode, Me.gccTrnCode, Me.gccAgentCode, Me.gccPlanCode, Me.gccCampaignCode, Me.gccChargecode, Me.gccSettleMethod, Me.gccOrderUnits, Me.gccOrderPrice, Me.gccGrossProceed, Me.gccTradeDate, Me.gccValueDate, Me.gccExpSettleDate, Me.gccActSettleDate, Me.gccBankChargesAmt, Me.gccUPFrCharAmt, Me.gccCpgUpFrAmt, Me.gccUpfrontRebate, Me.gccGSTAmount, Me.gccUPFrCharRate, Me.gccBaseCommAmt, Me.gccCpgCommAmt, Me.gccBaseCommRate, Me.gccCommAdj, Me.gccNetProceed, Me.gccSettleReconKey, Me.gccTransMode, Me.gccCommGST, Me.gccBankAccountNo})
        Me.gvUploadedTrn.GridControl = Me.gcUploaded
        Me.gvUploadedTrn.Name = "gvUploadedTrn"
        Me.gvUploadedTrn.OptionsView.ColumnAutoWidth = False
        Me.gvUploadedTrn.OptionsView.ShowGroupPanel = False
        '
        'gccDelete
        '
        Me.gccDelete.Caption = "Delete"
        Me.gccDelete.ColumnEdit = Me.RptDelete
        Me.gccDelete.FieldName = "Delete"
        Me.gccDelete.Name = "gccDelete"
        Me.gccDelete.Visible = True
        Me.gccDelete.VisibleIndex = 0
        '
        'gccStatus
        '
        Me.gccStatus.Caption = "Status"
        Me.gccStatus.FieldName = "Status"
        Me.gccStatus.Name = "gccStatus"
        Me.gccStatus.Visible = True
        Me.gccStatus.VisibleIndex = 1
        '
        'gccBreachDesc
        '
        Me.gccBreachDesc.Caption = "Breach"
        Me.gccBreachDesc.FieldName = "BreachDesc"
        Me.gccBreachDesc.Name = "gccBreachDesc"
        Me.gccBreachDesc.Visible = True
        Me.gccBreachDesc.VisibleIndex = 2
        '
        'gccOrderID
        '
        Me.gccOrderID.Caption = "Order ID"
        Me.gccOrderID.FieldName = "qOrderID"
        Me.gccOrderID.Name = "gccOrderID"
        Me.gccOrderID.Visible = True
        Me.gccOrderID.VisibleIndex = 3
        '
        'gccAccountCode
        '
        Me.gccAccountCode.Caption = "Account Code"
        Me.gccAccountCode.FieldName = "qAccountCode"
        Me.gccAccountCode.Name = "gccAccountCode"
        Me.gccAccountCode.Visible = True
        Me.gccAccountCode.VisibleIndex = 4
        '
        'gccFundCode
        '
        Me.gccFundCode.Caption = "Fund Code"
        Me.gccFundCode.FieldName = "qFundCode"
        Me.gccFundCode.Name = "gccFundCode"
        Me.gccFundCode.Visible = True
        Me.gccFundCode.VisibleIndex = 5
        '
        'gccTrnCode
        '
        Me.gccTrnCode.Caption = "Tran Code"
        Me.gccTrnCode.FieldName = "qTrnCode"
        Me.gccTrnCode.Name = "gccTrnCode"
        Me.gccTrnCode.Visible = True
        Me.gccTrnCode.VisibleIndex = 6
        '
        'gccAgentCode
        '
        Me.gccAgentCode.Caption = "Agent Code"
        Me.gccAgentCode.FieldName = "qAgentCode"
        Me.gccAgentCode.Name = "gccAgentCode"
        Me.gccAgentCode.Visible = True
        Me.gccAgentCode.VisibleIndex = 7
        '
        'gccPlanCode
        '
        Me.gccPlanCode.Caption = "Plan Code"
        Me.gccPlanCode.FieldName = "qPlanCode"
        Me.gccPlanCode.Name = "gccPlanCode"
        Me.gccPlanCode.Visible = True
        Me.gccPlanCode.VisibleIndex = 8
        '
        'gccCampaignCode
        '
        Me.gccCampaignCode.Caption = "Campaign Code"
        Me.gccCampaignCode.FieldName = "qCampaignCode"
        Me.gccCampaignCode.Name = "gccCampaignCode"
        Me.gccCampaignCode.Visible = True
        Me.gccCampaignCode.VisibleIndex = 9
        '
        'gccChargecode
        '
        Me.gccChargecode.Caption = "Charges Code"
        Me.gccChargecode.FieldName = "qChargecode"
        Me.gccChargecode.Name = "gccChargecode"
        Me.gccChargecode.Visible = True
        Me.gccChargecode.VisibleIndex = 10
        '
        'gccSettleMethod
        '
        Me.gccSettleMethod.Caption = "Settle Method"
        Me.gccSettleMethod.FieldName = "SettleMethod"
        Me.gccSettleMethod.Name = "gccSettleMethod"
        Me.gccSettleMethod.Visible = True
        Me.gccSettleMethod.VisibleIndex = 11
        '
        'gccOrderUnits
        '
        Me.gccOrderUnits.Caption = "Order Units"
        Me.gccOrderUnits.FieldName = "OrderUnits"
        Me.gccOrderUnits.Name = "gccOrderUnits"
        Me.gccOrderUnits.Visible = True
        Me.gccOrderUnits.VisibleIndex = 12
        '
        'gccOrderPrice
        '
        Me.gccOrderPrice.Caption = "Order Price"
        Me.gccOrderPrice.FieldName = "OrderPrice"
        Me.gccOrderPrice.Name = "gccOrderPrice"
        Me.gccOrderPrice.Visible = True
        Me.gccOrderPrice.VisibleIndex = 13
        '
        'gccGrossProceed
        '
        Me.gccGrossProceed.Caption = "Order Amount"
        Me.gccGrossProceed.FieldName = "GrossProceed"
        Me.gccGrossProceed.Name = "gccGrossProceed"
        Me.gccGrossProceed.Visible = True
        Me.gccGrossProceed.VisibleIndex = 14
        '
        'gccTradeDate
        '
        Me.gccTradeDate.Caption = "Trade Date"
        Me.gccTradeDate.FieldName = "TradeDate"
        Me.gccTradeDate.Name = "gccTradeDate"
        Me.gccTradeDate.Visible = True
        Me.gccTradeDate.VisibleIndex = 15
        '
        'gccValueDate
        '
        Me.gccValueDate.Caption = "Value Date"
        Me.gccValueDate.FieldName = "ValueDate"
        Me.gccValueDate.Name = "gccValueDate"
        Me.gccValueDate.Visible = True
        Me.gccValueDate.VisibleIndex = 16
        '
        'gccExpSettleDate
        '
        Me.gccExpSettleDate.Caption = "Exp Settle Date"
        Me.gccExpSettleDate.FieldName = "ExpSettleDate"
        Me.gccExpSettleDate.Name = "gccExpSettleDate"
        Me.gccExpSettleDate.Visible = True
        Me.gccExpSettleDate.VisibleIndex = 17
        '
        'gccActSettleDate
        '
        Me.gccActSettleDate.Caption = "Act Settle Date"
        Me.gccActSettleDate.FieldName = "ActSettleDate"
        Me.gccActSettleDate.Name = "gccActSettleDate"
        Me.gccActSettleDate.Visible = True
        Me.gccActSettleDate.VisibleIndex = 18
        '
        'gccBankChargesAmt
        '
        Me.gccBankChargesAmt.Caption = "Bank Charges"
        Me.gccBankChargesAmt.FieldName = "BankChargesAmt"
        Me.gccBankChargesAmt.Name = "gccBankChargesAmt"
        Me.gccBankChargesAmt.Visible = True
        Me.gccBankChargesAmt.VisibleIndex = 19
        '
        'gccUPFrCharAmt
        '
        Me.gccUPFrCharAmt.Caption = "UPFront Charge Amt"
        Me.gccUPFrCharAmt.FieldName = "UPFrCharAmt"
        Me.gccUPFrCharAmt.Name = "gccUPFrCharAmt"
        Me.gccUPFrCharAmt.Visible = True
        Me.gccUPFrCharAmt.VisibleIndex = 20
        '
        'gccCpgUpFrAmt
        '
        Me.gccCpgUpFrAmt.Caption = "Campaign UpFront Amt"
        Me.gccCpgUpFrAmt.FieldName = "CpgUpFrAmt"
        Me.gccCpgUpFrAmt.Name = "gccCpgUpFrAmt"
        Me.gccCpgUpFrAmt.Visible = True
        Me.gccCpgUpFrAmt.VisibleIndex = 21
        '
        'gccUpfrontRebate
        '
        Me.gccUpfrontRebate.Caption = "UPFront Rebate"
        Me.gccUpfrontRebate.FieldName = "UpfrontRebate"
        Me.gccUpfrontRebate.Name = "gccUpfrontRebate"
        Me.gccUpfrontRebate.Visible = True
        Me.gccUpfrontRebate.VisibleIndex = 22
        '
        'gccGSTAmount
        '
        Me.gccGSTAmount.Caption = "UPFront GST Amount"
        Me.gccGSTAmount.FieldName = "GSTAmount"
        Me.gccGSTAmount.Name = "gccGSTAmount"
        Me.gccGSTAmount.Visible = True
        Me.gccGSTAmount.VisibleIndex = 23
        '
        'gccUPFrCharRate
        '
        Me.gccUPFrCharRate.Caption = "UPFront Charge Rate"
        Me.gccUPFrCharRate.FieldName = "UPFrCharRate"
        Me.gccUPFrCharRate.Name = "gccUPFrCharRate"
        Me.gccUPFrCharRate.Visible = True
        Me.gccUPFrCharRate.VisibleIndex = 24
        '
        'gccBaseCommAmt
        '
        Me.gccBaseCommAmt.Caption = "Base Comm Amt"
        Me.gccBaseCommAmt.FieldName = "BaseCommAmt"
        Me.gccBaseCommAmt.Name = "gccBaseCommAmt"
        Me.gccBaseCommAmt.Visible = True
        Me.gccBaseCommAmt.VisibleIndex = 25
        '
        'gccCpgCommAmt
        '
        Me.gccCpgCommAmt.Caption = "Campaign Comm Amt"
        Me.gccCpgCommAmt.FieldName = "CpgCommAmt"
        Me.gccCpgCommAmt.Name = "gccCpgCommAmt"
        Me.gccCpgCommAmt.Visible = True
        Me.gccCpgCommAmt.VisibleIndex = 26
        '
        'gccBaseCommRate
        '
        Me.gccBaseCommRate.Caption = "Base Comm Rate"
        Me.gccBaseCommRate.FieldName = "BaseCommRate"
        Me.gccBaseCommRate.Name = "gccBaseCommRate"
        Me.gccBaseCommRate.Visible = True
        Me.gccBaseCommRate.VisibleIndex = 27
        '
        'gccCommAdj
        '
        Me.gccCommAdj.Caption = "Comm Adjustment"
        Me.gccCommAdj.FieldName = "CommAdj"
        Me.gccCommAdj.Name = "gccCommAdj"
        Me.gccCommAdj.Visible = True
        Me.gccCommAdj.VisibleIndex = 28
        '
        'gccNetProceed
        '
        Me.gccNetProceed.Caption = "Net Amount"
        Me.gccNetProceed.FieldName = "NetProceed"
        Me.gccNetProceed.Name = "gccNetProceed"
        Me.gccNetProceed.Visible = True
        Me.gccNetProceed.VisibleIndex = 29
        '
        'gccSettleReconKey
        '
        Me.gccSettleReconKey.Caption = "Payment Reference"
        Me.gccSettleReconKey.FieldName = "SettleReconKey"
        Me.gccSettleReconKey.Name = "gccSettleReconKey"
        Me.gccSettleReconKey.Visible = True
        Me.gccSettleReconKey.VisibleIndex = 30
        '
        'gccTransMode
        '
        Me.gccTransMode.Caption = "Mode of Transaction"
        Me.gccTransMode.FieldName = "TransMode"
        Me.gccTransMode.Name = "gccTransMode"
        Me.gccTransMode.Visible = True
        Me.gccTransMode.VisibleIndex = 31
        '
        'gccCommGST
        '
        Me.gccCommGST.Caption = "Commission GST"
        Me.gccCommGST.FieldName = "CommGST"
        Me.gccCommGST.Name = "gccCommGST"
        Me.gccCommGST.Visible = True
        Me.gccCommGST.VisibleIndex = 32
        '
        'gccBankAccountNo
        '
        Me.gccBankAccountNo.Caption = "Bank Account No"
        Me.gccBankAccountNo.FieldName = "BankAccountNo"
        Me.gccBankAccountNo.Name = "gccBankAccountNo"
        Me.gccBankAccountNo.Visible = True
        Me.gccBankAccountNo.VisibleIndex = 33
        '
        'RptDelete
        '
        Me.RptDelete.AutoHeight = False
        Me.RptDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RptDelete.Name = "RptDelete"
        Me.RptDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'XtraTabPageCreatedAcc
        '
        Me.XtraTabPageCreatedAcc.Controls.Add(Me.GridControlNewAcc)
        Me.XtraTabPageCreatedAcc.Name = "XtraTabPageCreatedAcc"
        Me.XtraTabPageCreatedAcc.Text = "Created Acc"
        '
        'GridControlNewAcc
        '
        Me.GridControlNewAcc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlNewAcc.MainView = Me.GridViewNewAccount
        Me.GridControlNewAcc.Name = "GridControlNewAcc"
        Me.GridControlNewAcc.TabIndex = 0
        Me.GridControlNewAcc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewNewAccount})
        '
        'GridViewNewAccount
        '
        Me.GridViewNewAccount.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColAccountCode, Me.gvColClientCode, Me.gvColAgentCode, Me.gvColCompanyID, Me.GridColumn19, Me.GridColumn20, Me.gvColRPDate, Me.gvColRPAmount, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.gvColJoint, Me.gvColStatus})
        Me.GridViewNewAccount.GridControl = Me.GridControlNewAcc
        Me.GridViewNewAccount.Name = "GridViewNewAccount"
        Me.GridViewNewAccount.OptionsBehavior.Editable = False
        '
        'gvColAccountCode
        '
        Me.gvColAccountCode.Caption = "Account Code"
        Me.gvColAccountCode.FieldName = "qAccountCode"
        Me.gvColAccountCode.Name = "gvColAccountCode"
        Me.gvColAccountCode.Visible = True
        Me.gvColAccountCode.VisibleIndex = 0
        '
        'gvColClientCode
        '
        Me.gvColClientCode.Caption = "Client Code"
        Me.gvColClientCode.FieldName = "qClientCode"
        Me.gvColClientCode.Name = "gvColClientCode"
        Me.gvColClientCode.Visible = True
        Me.gvColClientCode.VisibleIndex = 1
        '
        'gvColAgentCode
        '
        Me.gvColAgentCode.Caption = "Agent Code"
        Me.gvColAgentCode.FieldName = "qAgentCode"
        Me.gvColAgentCode.Name = "gvColAgentCode"
        Me.gvColAgentCode.Visible = True
        Me.gvColAgentCode.VisibleIndex = 2
        '
        'gvColCompanyID
        '
        Me.gvColCompanyID.Caption = "Company"
        Me.gvColCompanyID.FieldName = "qCompanyID"
        Me.gvColCompanyID.Name = "gvColCompanyID"
        Me.gvColCompanyID.Visible = True
        Me.gvColCompanyID.VisibleIndex = 3
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Account Name"
        Me.GridColumn19.FieldName = "AccountName"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 4
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Account CAT"
        Me.GridColumn20.FieldName = "AccountCAT"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 5
        '
        'gvColRPDate
        '
        Me.gvColRPDate.Caption = "RP Date"
        Me.gvColRPDate.FieldName = "RPDate"
        Me.gvColRPDate.Name = "gvColRPDate"
        Me.gvColRPDate.Visible = True
        Me.gvColRPDate.VisibleIndex = 6
        '
        'gvColRPAmount
        '
        Me.gvColRPAmount.Caption = "RP Amount"
        Me.gvColRPAmount.FieldName = "RPAmount"
        Me.gvColRPAmount.Name = "gvColRPAmount"
        Me.gvColRPAmount.Visible = True
        Me.gvColRPAmount.VisibleIndex = 7
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Plan Code"
        Me.GridColumn21.FieldName = "qPlanCode"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 8
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Bank Account No"
        Me.GridColumn22.FieldName = "BankAccountNo"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 9
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Ori Acc Code"
        Me.GridColumn23.FieldName = "OriAccCode"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 10
        '
        'gvColJoint
        '
        Me.gvColJoint.Caption = "Joint"
        Me.gvColJoint.FieldName = "Joint"
        Me.gvColJoint.Name = "gvColJoint"
        Me.gvColJoint.Visible = True
        Me.gvColJoint.VisibleIndex = 11
        '
        'gvColStatus
        '
        Me.gvColStatus.Caption = "Status"
        Me.gvColStatus.FieldName = "Status"
        Me.gvColStatus.Name = "gvColStatus"
        Me.gvColStatus.Visible = True
        Me.gvColStatus.VisibleIndex = 12
        '
        'XtraTabPageEPF
        '
        Me.XtraTabPageEPF.Controls.Add(Me.GridControlEPF)
        Me.XtraTabPageEPF.Name = "XtraTabPageEPF"
        Me.XtraTabPageEPF.Text = "EPF"
        '
        'GridControlEPF
        '
        Me.GridControlEPF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlEPF.MainView = Me.GridViewEPF
        Me.GridControlEPF.Name = "GridControlEPF"
        Me.GridControlEPF.TabIndex = 0
        Me.GridControlEPF.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewEPF})
        '
        'GridViewEPF
        '
        Me.GridViewEPF.GridControl = Me.GridControlEPF
        Me.GridViewEPF.Name = "GridViewEPF"
        Me.GridViewEPF.OptionsBehavior.Editable = False
        '
        'UcHomeExternalUploadTrn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcHomeExternalUploadTrn"
        Me.Size = New System.Drawing.Size(1000, 600)
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.groupcontrol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupcontrol.ResumeLayout(False)
        Me.groupcontrol.PerformLayout()
        Me.PanelExcelUpload.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.ButtonEditPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonEditUpload.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabC.ResumeLayout(False)
        CType(Me.gcUploaded, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUploadedTrn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlNewAcc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewNewAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlEPF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewEPF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pHeader As System.Windows.Forms.Panel
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents groupcontrol As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelExcelUpload As System.Windows.Forms.Panel
    Friend WithEvents btnUpload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelection As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFileName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPageUploadedTrns As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPageCreatedAcc As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControlNewAcc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewNewAccount As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColAccountCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColClientCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAgentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColCompanyID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColRPDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColRPAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColJoint As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcUploaded As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvUploadedTrn As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gccDelete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccOrderID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAccountCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTrnCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccOrderUnits As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccOrderPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccGrossProceed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTradeDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccValueDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAgentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccBaseCommAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccUPFrCharAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccBankChargesAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccUpfrontRebate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccNetProceed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccPlanCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccCampaignCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccExpSettleDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccActSettleDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccSettleMethod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccUPFrCharRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccBaseCommRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccChargecode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccCommAdj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccGSTAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RptDelete As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents gccSettleReconKey As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccCpgUpFrAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccCpgCommAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents RadioEPF As RadioButton
    Friend WithEvents RadioExcel As RadioButton
End Class
