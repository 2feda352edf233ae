<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcHomeIncomeDistributionEvent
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

    Friend WithEvents pHeader As System.Windows.Forms.Panel
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNewUnitPrice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNAVBeforeDist As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotDistribution As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDivEqualisation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTaxRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblExDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFundCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEventID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDistributionPerUnit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnReset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbFundCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents dtpExDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtStatus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents calcNewUnitPrice As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calcNAVBeforeDist As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calcTotDist As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calcDivEqualization As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calcDistPerUnit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtEventID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents calcTaxRate As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents chkNewEvent As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents xtcEvent As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xtpDeclareEvent As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtpGenEvent As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DxValidationEvent As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents gcGenIncDist As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvGenIncDist As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents grpIncDistList As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpGenExDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnResetStatus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGenerate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gccSelect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccEventID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccExDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccDistPerUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTaxRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccDivEqualization As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTotDist As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccNAVBeforeDist As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccNewUnitPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccStatusDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcTotalExecuted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTotalRecords As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RPGenIncDistProgress As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblPayDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpPayDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtDistNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDistNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDistType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcNonTaxInc As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcNonAllowExp As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcTaxIncome As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblReinvestDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpReInvestDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkReinvest As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents calcNetDist As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblNetDist As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcLocTaxation As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblLocTaxation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gccDistType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccDistNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccPaymentDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccReinvestDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccTaxIncome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccLocalTaxation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccNonAllowExp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccNonTaxableInc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccNetDistAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents calcForTaxation As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblForTaxation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gccForTaxation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents calcReInvestAmt As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents gccReinvestAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents calcTotUnits As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gccTotalUnits As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbDistType As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpEntitlementDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents gccEntitlementDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblRemarks As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnHolDetails As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListMessage As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents calcGDistPerUnnit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gccGDistPerUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CalcWTHTax As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gccWTHTaxRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcWTHTaxAmt As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcReinvestUnit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcWTHTaxUnit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents gccReinvestUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccWTHTaxAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccWTHTaxUnit As DevExpress.XtraGrid.Columns.GridColumn
End Class
