' Declares the controls of a DevExpress XtraForm used for account entry: a header panel, a tab
' control with two pages, lookup, text, date, memo, combo and check editors, three grid controls
' with their views and columns, buttons, and a validation provider. Every control field is
' WithEvents, so any event handler declared with a Handles clause on these names is attached to
' whatever instance the field holds. The Dispose override releases the components container before
' passing control to the base form, which tears down the window and its child controls.
Imports ValmeLor
Imports CalteNia.RS_AccountService
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSplashScreen
Imports UnitReg.FormCALSAVOAccount
Imports DevExpress.Export.Xl

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormCALSAVOAccount
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only for an explicit Dispose call; on that path the container
        ' is released. The Nothing check covers the case where no container was ever assigned,
        ' since an unassigned reference field stays Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, including when disposing is False, so the form's own
        ' resources are always handed to XtraForm's cleanup.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    ''' <summary>
    ''' A DXValidationProvider is a component rather than a visible control, and it can hold
    ''' validation rules for editors on the form.
    ''' </summary>
    Friend WithEvents dvpData As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    ''' <summary>
    ''' Reassigning any WithEvents field moves its Handles-bound handlers from the old instance to
    ''' the new one, so these fields should not be swapped out while the form is live.
    ''' </summary>
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPageOptional As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtRPDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BtnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TxtRPAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gcBeneficial As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColqClientCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColRelationship As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtWDLAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtWDLDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents XtraTabPageAccDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtCode As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' FendarenLookUpEdit comes from the FendarenControls library and is used for every
    ''' lookup-style picker on the form, as opposed to the plain DevExpress TextEdit and
    ''' ComboBoxEdit fields.
    ''' </summary>
    Friend WithEvents CmbAccountCAT As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbClientCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbAgentCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbClientAddressCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pFooter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControlSignatory As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' ComboBoxEdit holds a plain list of items, unlike the lookup editors, so its choices are not
    ''' bound to a data source by its type alone.
    ''' </summary>
    Friend WithEvents CmbStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' CheckEdit fields like this one hold a Boolean-style checked state rather than free text.
    ''' </summary>
    Friend WithEvents ChkJointFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtEPFInvCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelCashflow As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelRiskAppetite As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelTimeHorizon As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelNetWorthMillion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelFrequency As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtFrequency As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCashflow As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbRiskAppetite As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbTimeHorizon As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbNetWorthMil As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbWDLMode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbRPMode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents BtnAddJoint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRemoveJoint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCJointClient As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewJoint As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChkWholesaleFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkEPFFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtOriAccCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbIncDistBankAcc2 As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbIncDistBankAcc1 As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbBankAccount2 As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbBankAccount1 As FendarenControls.FendarenLookUpEdit
    ''' <summary>
    ''' MemoEdit allows multi-line text, so the account name may contain line breaks, unlike the
    ''' single-line TextEdit fields.
    ''' </summary>
    Friend WithEvents TxtAccName As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCompanyID As FendarenControls.FendarenLookUpEdit
    ''' <summary>
    ''' DateEdit fields hold a nullable date value with a drop-down calendar, so an empty editor
    ''' yields no date rather than a default one.
    ''' </summary>
    Friend WithEvents DtpInceptDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DtpAccRegDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbSignMethod As FendarenControls.FendarenLookUpEdit
    Friend WithEvents lblInvInsRank As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbIndInsRank As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbDistChannel As FendarenControls.FendarenLookUpEdit
    Friend WithEvents lblDistChannel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents groupControlAttachment As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gridAttachments As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAttachments As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gridColFilename As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' RepositoryItemButtonEdit is an in-place editor meant for grid cells rather than a standalone
    ''' control; its button clicks raise events on the repository item, not on a form-level button.
    ''' </summary>
    Friend WithEvents btnAttachmentDownload As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents btnRemoveAttachment As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A GridColumn only shows a repository editor such as the download button when that editor is
    ''' assigned as the column's ColumnEdit.
    ''' </summary>
    Friend WithEvents gridBtnDownload As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Like CmbStatus, this is a ComboBoxEdit, so its selected value is whatever item object was
    ''' added to its Properties.Items list.
    ''' </summary>
    Friend WithEvents CmbDormantAlert As DevExpress.XtraEditors.ComboBoxEdit

#Region "!----- Class Variables -----!"
#End Region

End Class
