Partial Class FormUnitRegMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents BBIAgentGroup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIAgentGroupAssign As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIAgentFundTrailer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIHoliday As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBISettlementTrn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBISecurityPolicy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIUserSessionManagement As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBITrailerComm As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnUser As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BBIChangePassword As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBILogout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIAgentPayment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BSIAgent As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BBISwitchGroup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIMonthEndProcess As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIUnitsTransfer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBITransferringProcess As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIAgentPair As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIAccountUpload As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBITransactionCode As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIEmailSettingCalsavo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBICompany As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIAgency As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBICurrencyRate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIAttribute As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBISubAgentType As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIEnquiry As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIProcessSequence As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIIntegration As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIFundGrp As DevExpress.XtraBars.BarButtonItem
End Class
