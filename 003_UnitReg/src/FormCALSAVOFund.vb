' Declares the designer-managed half of a DevExpress XtraForm, which is a component container plus
' label and editor fields that the designer's setup code creates and lays out. The fields are
' Friend WithEvents, so a method in the partial class that names one in a Handles clause is wired
' to whichever instance that field holds at the time. Dispose releases the container first and
' then the base form, which disposes the child controls.
Imports ValmeLor


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormCALSAVOFund
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the finalizer calls this, and other managed objects may already
        ' be gone then, so the container is released only on an explicit Dispose; components stays
        ' Nothing when the designer added no non-visual components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths, so the base XtraForm always releases its window handle and
        ' child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtDistributionPolicy As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' A DXValidationProvider checks the editors it holds rules for and shows an error icon beside
    ''' each editor that fails.
    ''' </summary>
    Friend WithEvents dvpData As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents txtALTFund As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbTrailerFlag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' This field uses a control type from the FendarenControls library, as do CmbCompany,
    ''' CmbFXSource and CmbMaxSettLagType.
    ''' </summary>
    Friend WithEvents CmbSwitchGroup As FendarenControls.FendarenLookUpEdit
    Friend WithEvents TxtMinAddAmt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtMinIniAmt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbRedeemMethod As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A CalcEdit holds a numeric value and has a drop-down calculator, while the TextEdit fields
    ''' hold their values as text.
    ''' </summary>
    Friend WithEvents TxtMngFeeRate As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents CmbEPFSchemeFlag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbUnitRounding As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCompany As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbUpfrontCalcMethod As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A DateEdit yields a date value and picks it through a calendar drop-down.
    ''' </summary>
    Friend WithEvents dtEndofIOP As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbEPFApproved As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbReInvWithCost As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CmbUpFrontInCost As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl47 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl46 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFundClearBasis As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFXSource As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl49 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMaxSettLag As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CmbMaxSettLagType As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl51 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcHurdleRate As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcPerfFeeRate As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtMinSwitchAmt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl53 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMinRedeemAmt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl52 As DevExpress.XtraEditors.LabelControl


End Class
