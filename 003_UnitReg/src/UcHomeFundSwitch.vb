' Declares the controls and private working state of a DevExpress user control for switching
' holdings from one fund to another: account, agent and fund lookups, accounting, value and
' settlement date ranges, unit, value, fee and charge inputs, a transaction mode, save and reset
' buttons, a switch grid and a breach details list. Dispose releases the designer's component
' container before the base control. WithEvents fields let Handles clauses in the class bind to
' control events. The private fields hold shared state for the class's members and keep their type
' defaults until code in the class assigns them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UcHomeFundSwitch
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container exists only if the designer added non-visual components, so it
        ' may be Nothing; it is disposed only on an explicit Dispose call (disposing True), never
        ' from finalization, when other managed objects may already be gone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in every case and after the container, so child controls and window
        ' handles are still released when components is Nothing or disposing is False.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new instance to one moves any Handles-bound
    ''' event handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents pHeader As Panel
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpValueDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFundTo As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAccCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbFundFrom As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpAccDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditSelection As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcEditValueFrom As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcEditUnitFrom As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcEditUnitTo As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControlFundSwitch As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewFundSwitch As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LblSwitchID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnReset As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A repository item is an in-place editor template that grid columns can share, and its events
    ''' fire for whichever cell is being edited.
    ''' </summary>
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents TxtSwitchLimit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcEditSwitchFee As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LblAvailableValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblAvailableUnit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAgentCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpValueDateTo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpAccDateTo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents dtpSettleDateTo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpSettleDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSwitchAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListBreachDetails As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcEditUpFrontChrg As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cmbTransMode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblTransMode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcEditSwitchFeeGST As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Holds no table until code in the class assigns one, so reading it before then gives Nothing.
    ''' </summary>
    Private DTFundSwitch As DataTable
    Private _RIButton As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    ''' <summary>
    ''' Declared as Integer, so any switch limit stored here is a whole number, unlike the Double
    ''' totals below.
    ''' </summary>
    Private gSwitchLimit As Integer
    ''' <summary>
    ''' Until assigned, this holds Date.MinValue (1 January 0001), not the current date.
    ''' </summary>
    Private dtBizDate As Date
    ''' <summary>
    ''' Double keeps fractional units and amounts, with binary floating-point rounding on each sum.
    ''' </summary>
    Private TotalUnit As Double
    Private TotalValue As Double
    Private sAccCompany As String
    ''' <summary>
    ''' Starts at 0, and sBreachDesc starts as Nothing, until code in the class sets them.
    ''' </summary>
    Private iBreachFlag As Integer
    Private sBreachDesc As String
End Class
