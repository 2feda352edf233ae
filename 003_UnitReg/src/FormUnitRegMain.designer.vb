Partial Class FormUnitRegMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private WithEvents ribbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Private WithEvents iAbout As DevExpress.XtraBars.BarButtonItem
    Private WithEvents ribbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Private WithEvents ribbonImageCollection As DevExpress.Utils.ImageCollection
    Private WithEvents ribbonImageCollectionLarge As DevExpress.Utils.ImageCollection
    Friend WithEvents RepositoryItemFloatingObjectOutlineWeight1 As DevExpress.XtraRichEdit.Forms.Design.RepositoryItemFloatingObjectOutlineWeight
    Friend WithEvents RepositoryItemBorderLineStyle1 As DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineStyle
    Friend WithEvents RepositoryItemBorderLineWeight1 As DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineWeight
    Friend WithEvents RepositoryItemFontEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemFontEdit
    Friend WithEvents RepositoryItemRichEditFontSizeEdit1 As DevExpress.XtraRichEdit.Design.RepositoryItemRichEditFontSizeEdit
    Friend WithEvents RpHome As DevExpress.XtraRichEdit.UI.HomeRibbonPage
    Friend WithEvents RpgHomeFunction As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RpReport As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RpgHomeSetting As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RpgHomeUser As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RpgReportReport As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BBIExit As DevExpress.XtraBars.BarButtonItem
    Private WithEvents rgbiSkins As DevExpress.XtraBars.RibbonGalleryBarItem
    Friend WithEvents BSITransaction As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BBIOrderScreen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIMultiApproval As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIPurchaseSaleEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIFundSwitch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIFundOwnershipTransfer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIFundOwnershipApproval As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBITransactionReversal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BSIBooking As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BBISwitchingProcess As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIBookingReversal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BSIProcess As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BBIBookingProcess As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIBatchProcess As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIFundSwitchesProcess As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BSIIncomeDistribution As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BBIIDEvent As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIIDProcess As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BSIGlobal As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BBIBankAccount As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBICampaign As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIChargeCode As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBICurrency As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIReportCALSAVO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BSIFund As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BBIFund As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIFundClass As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIFundStructure As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIFundType As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BSIClient As Global.DevExpress.XtraBars.BarSubItem

End Class
