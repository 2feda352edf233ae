Partial Class FormUnitRegMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents BBIAccount As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIAccountListing As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIAgent As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIAgentAction As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIAgentListing As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIClient As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIJalraNexype As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBICommissionChart As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBICommissionRelationship As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIAgentComCategory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIFundComCategory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIBenchmark As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIUser As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIRole As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIPermission As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBICrystalReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIExcelReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIPlan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBITrailerComType As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIRunNo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBICounterParty As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BSISDFSetting As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BBIWizard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PBStatus As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents PBDesc As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemFontEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemFontEdit
    Friend WithEvents BBIFundPrice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIAccountCAT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIAgentType As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIGlobalCalsavo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIExternalUploadTrn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIClientView As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIIDIncDistMethod As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIRollingProcess As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BSIAgentGroup As DevExpress.XtraBars.BarSubItem
End Class
