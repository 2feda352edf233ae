Partial Class FormUnitRegMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure builds the ribbon (pages, groups, sub menus and the items the
    'handlers name) and the status bar. Captions are the titles the handlers give their screens.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.ribbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BSITransaction = New DevExpress.XtraBars.BarSubItem()
        Me.BSIProcess = New DevExpress.XtraBars.BarSubItem()
        Me.BSIIncomeDistribution = New DevExpress.XtraBars.BarSubItem()
        Me.BSIBooking = New DevExpress.XtraBars.BarSubItem()
        Me.BSIFund = New DevExpress.XtraBars.BarSubItem()
        Me.BSIClient = New DevExpress.XtraBars.BarSubItem()
        Me.BSIAgentGroup = New DevExpress.XtraBars.BarSubItem()
        Me.BSIAgent = New DevExpress.XtraBars.BarSubItem()
        Me.BSIGlobal = New DevExpress.XtraBars.BarSubItem()
        Me.BSISDFSetting = New DevExpress.XtraBars.BarSubItem()
        Me.BtnUser = New DevExpress.XtraBars.BarSubItem()
        Me.BBIAccount = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIAccountCAT = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIAccountListing = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIAccountUpload = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIAgency = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIAgent = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIAgentAction = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIAgentComCategory = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIAgentFundTrailer = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIAgentGroup = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIAgentGroupAssign = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIAgentListing = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIAgentPair = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIAgentPayment = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIAgentType = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIAttribute = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIBankAccount = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIBatchProcess = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIBenchmark = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIBookingProcess = New DevExpress.XtraBars.BarButtonItem()
        Me.BBICampaign = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIChangePassword = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIChargeCode = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIClient = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIClientView = New DevExpress.XtraBars.BarButtonItem()
        Me.BBICommissionChart = New DevExpress.XtraBars.BarButtonItem()
        Me.BBICommissionRelationship = New DevExpress.XtraBars.BarButtonItem()
        Me.BBICompany = New DevExpress.XtraBars.BarButtonItem()
        Me.BBICounterParty = New DevExpress.XtraBars.BarButtonItem()
        Me.BBICrystalReport = New DevExpress.XtraBars.BarButtonItem()
        Me.BBICurrency = New DevExpress.XtraBars.BarButtonItem()
        Me.BBICurrencyRate = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIEmailActivityLog = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIEmailSettingCalsavo = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIEnquiry = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIExcelReport = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIExit = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIExternalUploadTrn = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIFund = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIFundClass = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIFundComCategory = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIFundGrp = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIFundPrice = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIFundStructure = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIFundSwitch = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIFundType = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIGlobalCalsavo = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIGlobalSettingCalsavo = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIHoliday = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIIDEvent = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIIDIncDistMethod = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIIntegration = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIJalraNexype = New DevExpress.XtraBars.BarButtonItem()
        Me.BBILogout = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIMonthEndProcess = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIMultiApproval = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIOrderScreen = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIPerfFeeEqualisation = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIPermission = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIPlan = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIProcessSequence = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIReportCALSAVO = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIRole = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIRollingProcess = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIRunNo = New DevExpress.XtraBars.BarButtonItem()
        Me.BBISecurityPolicy = New DevExpress.XtraBars.BarButtonItem()
        Me.BBISettlementTrn = New DevExpress.XtraBars.BarButtonItem()
        Me.BBISubAgentType = New DevExpress.XtraBars.BarButtonItem()
        Me.BBISwitchGroup = New DevExpress.XtraBars.BarButtonItem()
        Me.BBISwitchingProcess = New DevExpress.XtraBars.BarButtonItem()
        Me.BBITaxRate = New DevExpress.XtraBars.BarButtonItem()
        Me.BBITrailerComType = New DevExpress.XtraBars.BarButtonItem()
        Me.BBITrailerComm = New DevExpress.XtraBars.BarButtonItem()
        Me.BBITransactionBatching = New DevExpress.XtraBars.BarButtonItem()
        Me.BBITransactionCode = New DevExpress.XtraBars.BarButtonItem()
        Me.BBITransactionReversal = New DevExpress.XtraBars.BarButtonItem()
        Me.BBITransferringProcess = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIUnitsTransfer = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIUser = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIUserSessionManagement = New DevExpress.XtraBars.BarButtonItem()
        Me.BBIWizard = New DevExpress.XtraBars.BarButtonItem()
        Me.PBStatus = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.PBDesc = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RpHome = New DevExpress.XtraRichEdit.UI.HomeRibbonPage()
        Me.RpgHomeFunction = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RpgHomeSetting = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RpgHomeUser = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RpReport = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RpgReportReport = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ribbonControl
        '
        Me.ribbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BSITransaction, Me.BSIProcess, Me.BSIIncomeDistribution, Me.BSIBooking, Me.BSIFund, Me.BSIClient, Me.BSIAgentGroup, Me.BSIAgent, Me.BSIGlobal, Me.BSISDFSetting, Me.BtnUser, Me.BBIAccount, Me.BBIAccountCAT, Me.BBIAccountListing, Me.BBIAccountUpload, Me.BBIAgency, Me.BBIAgent, Me.BBIAgentAction, Me.BBIAgentComCategory, Me.BBIAgentFundTrailer, Me.BBIAgentGroup, Me.BBIAgentGroupAssign, Me.BBIAgentListing, Me.BBIAgentPair, Me.BBIAgentPayment, Me.BBIAgentType, Me.BBIAttribute, Me.BBIBankAccount, Me.BBIBatchProcess, Me.BBIBenchmark, Me.BBIBookingProcess, Me.BBICampaign, Me.BBIChangePassword, Me.BBIChargeCode, Me.BBIClient, Me.BBIClientView, Me.BBICommissionChart, Me.BBICommissionRelationship, Me.BBICompany, Me.BBICounterParty, Me.BBICrystalReport, Me.BBICurrency, Me.BBICurrencyRate, Me.BBIEmailActivityLog, Me.BBIEmailSettingCalsavo, Me.BBIEnquiry, Me.BBIExcelReport, Me.BBIExit, Me.BBIExternalUploadTrn, Me.BBIFund, Me.BBIFundClass, Me.BBIFundComCategory, Me.BBIFundGrp, Me.BBIFundPrice, Me.BBIFundStructure, Me.BBIFundSwitch, Me.BBIFundType, Me.BBIGlobalCalsavo, Me.BBIGlobalSettingCalsavo, Me.BBIHoliday, Me.BBIIDEvent, Me.BBIIDIncDistMethod, Me.BBIIntegration, Me.BBIJalraNexype, Me.BBILogout, Me.BBIMonthEndProcess, Me.BBIMultiApproval, Me.BBIOrderScreen, Me.BBIPerfFeeEqualisation, Me.BBIPermission, Me.BBIPlan, Me.BBIProcessSequence, Me.BBIReportCALSAVO, Me.BBIRole, Me.BBIRollingProcess, Me.BBIRunNo, Me.BBISecurityPolicy, Me.BBISettlementTrn, Me.BBISubAgentType, Me.BBISwitchGroup, Me.BBISwitchingProcess, Me.BBITaxRate, Me.BBITrailerComType, Me.BBITrailerComm, Me.BBITransactionBatching, Me.BBITransactionCode, Me.BBITransactionReversal, Me.BBITransferringProcess, Me.BBIUnitsTransfer, Me.BBIUser, Me.BBIUserSessionManagement, Me.BBIWizard, Me.PBStatus, Me.PBDesc})
        Me.ribbonControl.Location = New System.Drawing.Point(0, 0)
        Me.ribbonControl.Name = "ribbonControl"
        Me.ribbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RpHome, Me.RpReport})
        Me.ribbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1, Me.RepositoryItemTextEdit1})
        Me.ribbonControl.Size = New System.Drawing.Size(1280, 160)
        Me.ribbonControl.StatusBar = Me.ribbonStatusBar
        '
        'BSITransaction
        '
        Me.BSITransaction.Caption = "Transaction"
        Me.BSITransaction.Name = "BSITransaction"
        Me.BSITransaction.ItemLinks.Add(Me.BBIOrderScreen)
        Me.BSITransaction.ItemLinks.Add(Me.BBIMultiApproval)
        Me.BSITransaction.ItemLinks.Add(Me.BBIFundSwitch)
        Me.BSITransaction.ItemLinks.Add(Me.BBITransactionReversal)
        Me.BSITransaction.ItemLinks.Add(Me.BBIExternalUploadTrn)
        Me.BSITransaction.ItemLinks.Add(Me.BBIUnitsTransfer)
        Me.BSITransaction.ItemLinks.Add(Me.BBITransactionBatching)
        Me.BSITransaction.ItemLinks.Add(Me.BBISettlementTrn)
        '
        'BSIProcess
        '
        Me.BSIProcess.Caption = "Process"
        Me.BSIProcess.Name = "BSIProcess"
        Me.BSIProcess.ItemLinks.Add(Me.BBIBookingProcess)
        Me.BSIProcess.ItemLinks.Add(Me.BBISwitchingProcess)
        Me.BSIProcess.ItemLinks.Add(Me.BBITransferringProcess)
        Me.BSIProcess.ItemLinks.Add(Me.BBIBatchProcess)
        Me.BSIProcess.ItemLinks.Add(Me.BBIMonthEndProcess)
        Me.BSIProcess.ItemLinks.Add(Me.BBIRollingProcess)
        Me.BSIProcess.ItemLinks.Add(Me.BBIIntegration)
        Me.BSIProcess.ItemLinks.Add(Me.BBIPerfFeeEqualisation)
        '
        'BSIIncomeDistribution
        '
        Me.BSIIncomeDistribution.Caption = "Income Distribution"
        Me.BSIIncomeDistribution.Name = "BSIIncomeDistribution"
        Me.BSIIncomeDistribution.ItemLinks.Add(Me.BBIIDEvent)
        Me.BSIIncomeDistribution.ItemLinks.Add(Me.BBIIDIncDistMethod)
        '
        'BSIBooking
        '
        Me.BSIBooking.Caption = "Enquiry"
        Me.BSIBooking.Name = "BSIBooking"
        Me.BSIBooking.ItemLinks.Add(Me.BBIEnquiry)
        Me.BSIBooking.ItemLinks.Add(Me.BBIAccountListing)
        Me.BSIBooking.ItemLinks.Add(Me.BBIAgentListing)
        Me.BSIBooking.ItemLinks.Add(Me.BBIClientView)
        '
        'BSIFund
        '
        Me.BSIFund.Caption = "Fund"
        Me.BSIFund.Name = "BSIFund"
        Me.BSIFund.ItemLinks.Add(Me.BBIFund)
        Me.BSIFund.ItemLinks.Add(Me.BBIFundClass)
        Me.BSIFund.ItemLinks.Add(Me.BBIFundStructure)
        Me.BSIFund.ItemLinks.Add(Me.BBIFundType)
        Me.BSIFund.ItemLinks.Add(Me.BBIFundComCategory)
        Me.BSIFund.ItemLinks.Add(Me.BBIFundPrice)
        Me.BSIFund.ItemLinks.Add(Me.BBIFundGrp)
        Me.BSIFund.ItemLinks.Add(Me.BBISwitchGroup)
        '
        'BSIClient
        '
        Me.BSIClient.Caption = "Client"
        Me.BSIClient.Name = "BSIClient"
        Me.BSIClient.ItemLinks.Add(Me.BBIClient)
        Me.BSIClient.ItemLinks.Add(Me.BBIJalraNexype)
        Me.BSIClient.ItemLinks.Add(Me.BBIAccount)
        Me.BSIClient.ItemLinks.Add(Me.BBIAccountCAT)
        Me.BSIClient.ItemLinks.Add(Me.BBIAccountUpload)
        '
        'BSIAgentGroup
        '
        Me.BSIAgentGroup.Caption = "Agent Group"
        Me.BSIAgentGroup.Name = "BSIAgentGroup"
        Me.BSIAgentGroup.ItemLinks.Add(Me.BBIAgentGroup)
        Me.BSIAgentGroup.ItemLinks.Add(Me.BBIAgentGroupAssign)
        Me.BSIAgentGroup.ItemLinks.Add(Me.BBIAgentFundTrailer)
        '
        'BSIAgent
        '
        Me.BSIAgent.Caption = "Agent"
        Me.BSIAgent.Name = "BSIAgent"
        Me.BSIAgent.ItemLinks.Add(Me.BBIAgent)
        Me.BSIAgent.ItemLinks.Add(Me.BBIAgency)
        Me.BSIAgent.ItemLinks.Add(Me.BBIAgentType)
        Me.BSIAgent.ItemLinks.Add(Me.BBISubAgentType)
        Me.BSIAgent.ItemLinks.Add(Me.BBIAgentAction)
        Me.BSIAgent.ItemLinks.Add(Me.BBIAgentComCategory)
        Me.BSIAgent.ItemLinks.Add(Me.BBICommissionChart)
        Me.BSIAgent.ItemLinks.Add(Me.BBICommissionRelationship)
        Me.BSIAgent.ItemLinks.Add(Me.BBITrailerComType)
        Me.BSIAgent.ItemLinks.Add(Me.BBITrailerComm)
        Me.BSIAgent.ItemLinks.Add(Me.BBIAgentPayment)
        Me.BSIAgent.ItemLinks.Add(Me.BBIAgentPair)
        Me.BSIAgent.ItemLinks.Add(Me.BSIAgentGroup)
        '
        'BSIGlobal
        '
        Me.BSIGlobal.Caption = "Global"
        Me.BSIGlobal.Name = "BSIGlobal"
        Me.BSIGlobal.ItemLinks.Add(Me.BBICompany)
        Me.BSIGlobal.ItemLinks.Add(Me.BBICurrency)
        Me.BSIGlobal.ItemLinks.Add(Me.BBICurrencyRate)
        Me.BSIGlobal.ItemLinks.Add(Me.BBIBankAccount)
        Me.BSIGlobal.ItemLinks.Add(Me.BBICounterParty)
        Me.BSIGlobal.ItemLinks.Add(Me.BBIBenchmark)
        Me.BSIGlobal.ItemLinks.Add(Me.BBICampaign)
        Me.BSIGlobal.ItemLinks.Add(Me.BBIChargeCode)
        Me.BSIGlobal.ItemLinks.Add(Me.BBIPlan)
        Me.BSIGlobal.ItemLinks.Add(Me.BBIReportCALSAVO)
        '
        'BSISDFSetting
        '
        Me.BSISDFSetting.Caption = "SDF Setting"
        Me.BSISDFSetting.Name = "BSISDFSetting"
        Me.BSISDFSetting.ItemLinks.Add(Me.BBIGlobalCalsavo)
        Me.BSISDFSetting.ItemLinks.Add(Me.BBIGlobalSettingCalsavo)
        Me.BSISDFSetting.ItemLinks.Add(Me.BBIEmailSettingCalsavo)
        Me.BSISDFSetting.ItemLinks.Add(Me.BBIProcessSequence)
        Me.BSISDFSetting.ItemLinks.Add(Me.BBIHoliday)
        Me.BSISDFSetting.ItemLinks.Add(Me.BBIRunNo)
        Me.BSISDFSetting.ItemLinks.Add(Me.BBIAttribute)
        Me.BSISDFSetting.ItemLinks.Add(Me.BBITaxRate)
        Me.BSISDFSetting.ItemLinks.Add(Me.BBITransactionCode)
        '
        'BtnUser
        '
        Me.BtnUser.Caption = "User"
        Me.BtnUser.Name = "BtnUser"
        Me.BtnUser.ItemLinks.Add(Me.BBIUser)
        Me.BtnUser.ItemLinks.Add(Me.BBIRole)
        Me.BtnUser.ItemLinks.Add(Me.BBIPermission)
        Me.BtnUser.ItemLinks.Add(Me.BBISecurityPolicy)
        Me.BtnUser.ItemLinks.Add(Me.BBIUserSessionManagement)
        Me.BtnUser.ItemLinks.Add(Me.BBIChangePassword)
        Me.BtnUser.ItemLinks.Add(Me.BBILogout)
        '
        'BBIAccount
        '
        Me.BBIAccount.Caption = "Account CALSAVO"
        Me.BBIAccount.Name = "BBIAccount"
        '
        'BBIAccountCAT
        '
        Me.BBIAccountCAT.Caption = "AccountCAT"
        Me.BBIAccountCAT.Name = "BBIAccountCAT"
        '
        'BBIAccountListing
        '
        Me.BBIAccountListing.Caption = "Account Listing Screen"
        Me.BBIAccountListing.Name = "BBIAccountListing"
        '
        'BBIAccountUpload
        '
        Me.BBIAccountUpload.Caption = "Account Upload Screen"
        Me.BBIAccountUpload.Name = "BBIAccountUpload"
        '
        'BBIAgency
        '
        Me.BBIAgency.Caption = "Agency CALSAVO"
        Me.BBIAgency.Name = "BBIAgency"
        '
        'BBIAgent
        '
        Me.BBIAgent.Caption = "Agent CALSAVO"
        Me.BBIAgent.Name = "BBIAgent"
        '
        'BBIAgentAction
        '
        Me.BBIAgentAction.Caption = "Agent Action"
        Me.BBIAgentAction.Name = "BBIAgentAction"
        '
        'BBIAgentComCategory
        '
        Me.BBIAgentComCategory.Caption = "Agent Commission Category CALSAVO"
        Me.BBIAgentComCategory.Name = "BBIAgentComCategory"
        '
        'BBIAgentFundTrailer
        '
        Me.BBIAgentFundTrailer.Caption = "Agent Fund Trailer"
        Me.BBIAgentFundTrailer.Name = "BBIAgentFundTrailer"
        '
        'BBIAgentGroup
        '
        Me.BBIAgentGroup.Caption = "Agent Group"
        Me.BBIAgentGroup.Name = "BBIAgentGroup"
        '
        'BBIAgentGroupAssign
        '
        Me.BBIAgentGroupAssign.Caption = "Agent Group Assign"
        Me.BBIAgentGroupAssign.Name = "BBIAgentGroupAssign"
        '
        'BBIAgentListing
        '
        Me.BBIAgentListing.Caption = "Agent Listing"
        Me.BBIAgentListing.Name = "BBIAgentListing"
        '
        'BBIAgentPair
        '
        Me.BBIAgentPair.Caption = "Agent Pair"
        Me.BBIAgentPair.Name = "BBIAgentPair"
        '
        'BBIAgentPayment
        '
        Me.BBIAgentPayment.Caption = "Agent Payment"
        Me.BBIAgentPayment.Name = "BBIAgentPayment"
        '
        'BBIAgentType
        '
        Me.BBIAgentType.Caption = "Agent Type"
        Me.BBIAgentType.Name = "BBIAgentType"
        '
        'BBIAttribute
        '
        Me.BBIAttribute.Caption = "Attribute CALSAVO"
        Me.BBIAttribute.Name = "BBIAttribute"
        '
        'BBIBankAccount
        '
        Me.BBIBankAccount.Caption = "Bank Account CALSAVO"
        Me.BBIBankAccount.Name = "BBIBankAccount"
        '
        'BBIBatchProcess
        '
        Me.BBIBatchProcess.Caption = "Batch Process Screen"
        Me.BBIBatchProcess.Name = "BBIBatchProcess"
        '
        'BBIBenchmark
        '
        Me.BBIBenchmark.Caption = "Benchmark CALSAVO"
        Me.BBIBenchmark.Name = "BBIBenchmark"
        '
        'BBIBookingProcess
        '
        Me.BBIBookingProcess.Caption = "Booking Process Screen"
        Me.BBIBookingProcess.Name = "BBIBookingProcess"
        '
        'BBICampaign
        '
        Me.BBICampaign.Caption = "Campaign CALSAVO"
        Me.BBICampaign.Name = "BBICampaign"
        '
        'BBIChangePassword
        '
        Me.BBIChangePassword.Caption = "Change Password"
        Me.BBIChangePassword.Name = "BBIChangePassword"
        '
        'BBIChargeCode
        '
        Me.BBIChargeCode.Caption = "Charge Code CALSAVO"
        Me.BBIChargeCode.Name = "BBIChargeCode"
        '
        'BBIClient
        '
        Me.BBIClient.Caption = "Client CALSAVO"
        Me.BBIClient.Name = "BBIClient"
        '
        'BBIClientView
        '
        Me.BBIClientView.Caption = "Client View"
        Me.BBIClientView.Name = "BBIClientView"
        '
        'BBICommissionChart
        '
        Me.BBICommissionChart.Caption = "Commission CALSAVO"
        Me.BBICommissionChart.Name = "BBICommissionChart"
        '
        'BBICommissionRelationship
        '
        Me.BBICommissionRelationship.Caption = "Commission Relationship CALSAVO"
        Me.BBICommissionRelationship.Name = "BBICommissionRelationship"
        '
        'BBICompany
        '
        Me.BBICompany.Caption = "Company CALSAVO"
        Me.BBICompany.Name = "BBICompany"
        '
        'BBICounterParty
        '
        Me.BBICounterParty.Caption = "Counter Party CALSAVO"
        Me.BBICounterParty.Name = "BBICounterParty"
        '
        'BBICrystalReport
        '
        Me.BBICrystalReport.Caption = "Crystal Report"
        Me.BBICrystalReport.Name = "BBICrystalReport"
        '
        'BBICurrency
        '
        Me.BBICurrency.Caption = "Currency CALSAVO"
        Me.BBICurrency.Name = "BBICurrency"
        '
        'BBICurrencyRate
        '
        Me.BBICurrencyRate.Caption = "Currency Rate CALSAVO"
        Me.BBICurrencyRate.Name = "BBICurrencyRate"
        '
        'BBIEmailActivityLog
        '
        Me.BBIEmailActivityLog.Caption = "Email Activity Log"
        Me.BBIEmailActivityLog.Name = "BBIEmailActivityLog"
        '
        'BBIEmailSettingCalsavo
        '
        Me.BBIEmailSettingCalsavo.Caption = "Email Setting CALSAVO"
        Me.BBIEmailSettingCalsavo.Name = "BBIEmailSettingCalsavo"
        '
        'BBIEnquiry
        '
        Me.BBIEnquiry.Caption = "Enquiry Screen"
        Me.BBIEnquiry.Name = "BBIEnquiry"
        '
        'BBIExcelReport
        '
        Me.BBIExcelReport.Caption = "Excel Report"
        Me.BBIExcelReport.Name = "BBIExcelReport"
        '
        'BBIExit
        '
        Me.BBIExit.Caption = "Exit"
        Me.BBIExit.Name = "BBIExit"
        '
        'BBIExternalUploadTrn
        '
        Me.BBIExternalUploadTrn.Caption = "External Upload Screen"
        Me.BBIExternalUploadTrn.Name = "BBIExternalUploadTrn"
        '
        'BBIFund
        '
        Me.BBIFund.Caption = "Fund CALSAVO"
        Me.BBIFund.Name = "BBIFund"
        '
        'BBIFundClass
        '
        Me.BBIFundClass.Caption = "Fund Class CALSAVO"
        Me.BBIFundClass.Name = "BBIFundClass"
        '
        'BBIFundComCategory
        '
        Me.BBIFundComCategory.Caption = "Fund Commission Category CALSAVO"
        Me.BBIFundComCategory.Name = "BBIFundComCategory"
        '
        'BBIFundGrp
        '
        Me.BBIFundGrp.Caption = "Fund Group CALSAVO"
        Me.BBIFundGrp.Name = "BBIFundGrp"
        '
        'BBIFundPrice
        '
        Me.BBIFundPrice.Caption = "Fund Price"
        Me.BBIFundPrice.Name = "BBIFundPrice"
        '
        'BBIFundStructure
        '
        Me.BBIFundStructure.Caption = "Fund Structure CALSAVO"
        Me.BBIFundStructure.Name = "BBIFundStructure"
        '
        'BBIFundSwitch
        '
        Me.BBIFundSwitch.Caption = "Fund Switch Screen"
        Me.BBIFundSwitch.Name = "BBIFundSwitch"
        '
        'BBIFundType
        '
        Me.BBIFundType.Caption = "Fund Type CALSAVO"
        Me.BBIFundType.Name = "BBIFundType"
        '
        'BBIGlobalCalsavo
        '
        Me.BBIGlobalCalsavo.Caption = "Global Calsavo"
        Me.BBIGlobalCalsavo.Name = "BBIGlobalCalsavo"
        '
        'BBIGlobalSettingCalsavo
        '
        Me.BBIGlobalSettingCalsavo.Caption = "Global Setting"
        Me.BBIGlobalSettingCalsavo.Name = "BBIGlobalSettingCalsavo"
        '
        'BBIHoliday
        '
        Me.BBIHoliday.Caption = "Holiday"
        Me.BBIHoliday.Name = "BBIHoliday"
        '
        'BBIIDEvent
        '
        Me.BBIIDEvent.Caption = "Income Distribution Event"
        Me.BBIIDEvent.Name = "BBIIDEvent"
        '
        'BBIIDIncDistMethod
        '
        Me.BBIIDIncDistMethod.Caption = "Income Distribution Method"
        Me.BBIIDIncDistMethod.Name = "BBIIDIncDistMethod"
        '
        'BBIIntegration
        '
        Me.BBIIntegration.Caption = "Integration Process"
        Me.BBIIntegration.Name = "BBIIntegration"
        '
        'BBIJalraNexype
        '
        Me.BBIJalraNexype.Caption = "Client Type CALSAVO"
        Me.BBIJalraNexype.Name = "BBIJalraNexype"
        '
        'BBILogout
        '
        Me.BBILogout.Caption = "Logout"
        Me.BBILogout.Name = "BBILogout"
        '
        'BBIMonthEndProcess
        '
        Me.BBIMonthEndProcess.Caption = "Month End Process"
        Me.BBIMonthEndProcess.Name = "BBIMonthEndProcess"
        '
        'BBIMultiApproval
        '
        Me.BBIMultiApproval.Caption = "Multi Approval Screen"
        Me.BBIMultiApproval.Name = "BBIMultiApproval"
        '
        'BBIOrderScreen
        '
        Me.BBIOrderScreen.Caption = "Order Screen"
        Me.BBIOrderScreen.Name = "BBIOrderScreen"
        '
        'BBIPerfFeeEqualisation
        '
        Me.BBIPerfFeeEqualisation.Caption = "Performance Fee Equalisation"
        Me.BBIPerfFeeEqualisation.Name = "BBIPerfFeeEqualisation"
        '
        'BBIPermission
        '
        Me.BBIPermission.Caption = "Permission Management"
        Me.BBIPermission.Name = "BBIPermission"
        '
        'BBIPlan
        '
        Me.BBIPlan.Caption = "Plan CALSAVO"
        Me.BBIPlan.Name = "BBIPlan"
        '
        'BBIProcessSequence
        '
        Me.BBIProcessSequence.Caption = "Process Sequence"
        Me.BBIProcessSequence.Name = "BBIProcessSequence"
        '
        'BBIReportCALSAVO
        '
        Me.BBIReportCALSAVO.Caption = "Report CALSAVO"
        Me.BBIReportCALSAVO.Name = "BBIReportCALSAVO"
        '
        'BBIRole
        '
        Me.BBIRole.Caption = "Role Management"
        Me.BBIRole.Name = "BBIRole"
        '
        'BBIRollingProcess
        '
        Me.BBIRollingProcess.Caption = "Rolling Process"
        Me.BBIRollingProcess.Name = "BBIRollingProcess"
        '
        'BBIRunNo
        '
        Me.BBIRunNo.Caption = "Running Number CALSAVO"
        Me.BBIRunNo.Name = "BBIRunNo"
        '
        'BBISecurityPolicy
        '
        Me.BBISecurityPolicy.Caption = "Security Policy"
        Me.BBISecurityPolicy.Name = "BBISecurityPolicy"
        '
        'BBISettlementTrn
        '
        Me.BBISettlementTrn.Caption = "Settlement Transaction"
        Me.BBISettlementTrn.Name = "BBISettlementTrn"
        '
        'BBISubAgentType
        '
        Me.BBISubAgentType.Caption = "Sub Agent Type"
        Me.BBISubAgentType.Name = "BBISubAgentType"
        '
        'BBISwitchGroup
        '
        Me.BBISwitchGroup.Caption = "Switch Group"
        Me.BBISwitchGroup.Name = "BBISwitchGroup"
        '
        'BBISwitchingProcess
        '
        Me.BBISwitchingProcess.Caption = "Switching Process"
        Me.BBISwitchingProcess.Name = "BBISwitchingProcess"
        '
        'BBITaxRate
        '
        Me.BBITaxRate.Caption = "Tax Rate CALSAVO"
        Me.BBITaxRate.Name = "BBITaxRate"
        '
        'BBITrailerComType
        '
        Me.BBITrailerComType.Caption = "Trailer Commission Type CALSAVO"
        Me.BBITrailerComType.Name = "BBITrailerComType"
        '
        'BBITrailerComm
        '
        Me.BBITrailerComm.Caption = "Trailer Commission"
        Me.BBITrailerComm.Name = "BBITrailerComm"
        '
        'BBITransactionBatching
        '
        Me.BBITransactionBatching.Caption = "Transaction Batching"
        Me.BBITransactionBatching.Name = "BBITransactionBatching"
        '
        'BBITransactionCode
        '
        Me.BBITransactionCode.Caption = "Transaction Code"
        Me.BBITransactionCode.Name = "BBITransactionCode"
        '
        'BBITransactionReversal
        '
        Me.BBITransactionReversal.Caption = "Edit and Reversal Screen"
        Me.BBITransactionReversal.Name = "BBITransactionReversal"
        '
        'BBITransferringProcess
        '
        Me.BBITransferringProcess.Caption = "Transferring Process"
        Me.BBITransferringProcess.Name = "BBITransferringProcess"
        '
        'BBIUnitsTransfer
        '
        Me.BBIUnitsTransfer.Caption = "Units Transfer"
        Me.BBIUnitsTransfer.Name = "BBIUnitsTransfer"
        '
        'BBIUser
        '
        Me.BBIUser.Caption = "User Management"
        Me.BBIUser.Name = "BBIUser"
        '
        'BBIUserSessionManagement
        '
        Me.BBIUserSessionManagement.Caption = "User Session Management"
        Me.BBIUserSessionManagement.Name = "BBIUserSessionManagement"
        '
        'BBIWizard
        '
        Me.BBIWizard.Caption = "Report Wizard"
        Me.BBIWizard.Name = "BBIWizard"
        '
        'PBStatus
        '
        Me.PBStatus.Caption = "Progress"
        Me.PBStatus.Edit = Me.RepositoryItemProgressBar1
        Me.PBStatus.EditWidth = 150
        Me.PBStatus.Name = "PBStatus"
        Me.PBStatus.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'PBDesc
        '
        Me.PBDesc.Caption = "Status"
        Me.PBDesc.Edit = Me.RepositoryItemTextEdit1
        Me.PBDesc.EditWidth = 300
        Me.PBDesc.Name = "PBDesc"
        Me.PBDesc.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RpHome
        '
        Me.RpHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RpgHomeFunction, Me.RpgHomeSetting, Me.RpgHomeUser})
        Me.RpHome.Name = "RpHome"
        Me.RpHome.Text = "Home"
        '
        'RpReport
        '
        Me.RpReport.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RpgReportReport})
        Me.RpReport.Name = "RpReport"
        Me.RpReport.Text = "Report"
        '
        'RpgHomeFunction
        '
        Me.RpgHomeFunction.ItemLinks.Add(Me.BSITransaction)
        Me.RpgHomeFunction.ItemLinks.Add(Me.BSIProcess)
        Me.RpgHomeFunction.ItemLinks.Add(Me.BSIIncomeDistribution)
        Me.RpgHomeFunction.ItemLinks.Add(Me.BSIBooking)
        Me.RpgHomeFunction.Name = "RpgHomeFunction"
        Me.RpgHomeFunction.Text = "Function"
        '
        'RpgHomeSetting
        '
        Me.RpgHomeSetting.ItemLinks.Add(Me.BSIFund)
        Me.RpgHomeSetting.ItemLinks.Add(Me.BSIClient)
        Me.RpgHomeSetting.ItemLinks.Add(Me.BSIAgent)
        Me.RpgHomeSetting.ItemLinks.Add(Me.BSIGlobal)
        Me.RpgHomeSetting.ItemLinks.Add(Me.BSISDFSetting)
        Me.RpgHomeSetting.Name = "RpgHomeSetting"
        Me.RpgHomeSetting.Text = "Setting"
        '
        'RpgHomeUser
        '
        Me.RpgHomeUser.ItemLinks.Add(Me.BtnUser)
        Me.RpgHomeUser.ItemLinks.Add(Me.BBIExit)
        Me.RpgHomeUser.Name = "RpgHomeUser"
        Me.RpgHomeUser.Text = "User"
        '
        'RpgReportReport
        '
        Me.RpgReportReport.ItemLinks.Add(Me.BBICrystalReport)
        Me.RpgReportReport.ItemLinks.Add(Me.BBIExcelReport)
        Me.RpgReportReport.ItemLinks.Add(Me.BBIWizard)
        Me.RpgReportReport.ItemLinks.Add(Me.BBIEmailActivityLog)
        Me.RpgReportReport.Name = "RpgReportReport"
        Me.RpgReportReport.Text = "Report"
        '
        'ribbonStatusBar
        '
        Me.ribbonStatusBar.ItemLinks.Add(Me.PBStatus)
        Me.ribbonStatusBar.ItemLinks.Add(Me.PBDesc)
        Me.ribbonStatusBar.Location = New System.Drawing.Point(0, 776)
        Me.ribbonStatusBar.Name = "ribbonStatusBar"
        Me.ribbonStatusBar.Ribbon = Me.ribbonControl
        Me.ribbonStatusBar.Size = New System.Drawing.Size(1280, 24)
        '
        'FormUnitRegMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1280, 800)
        Me.Controls.Add(Me.ribbonStatusBar)
        Me.Controls.Add(Me.ribbonControl)
        Me.IsMdiContainer = True
        Me.Name = "FormUnitRegMain"
        Me.Ribbon = Me.ribbonControl
        Me.StatusBar = Me.ribbonStatusBar
        Me.Text = "Unit Registry"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
