' A designer-marked part of a user control that declares grid columns and editors, along with
' private fields for order state. The state covers fund, agent and account codes with their contra
' counterparts, a start and end date, and amounts such as gross proceeds, up-front and commission
' charges with their GST, rebate, adjustment and bank charges. Every member here is only declared,
' so each starts at its type's default value.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UcHomeOrderScreen
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events through Handles clauses, and Friend
    ''' makes the controls reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents gccTotCommAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkFullRedeem As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gccFullRedeem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbSettleMethod As FendarenControls.FendarenLookUpEdit
    Friend WithEvents cmbTransMode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblTransMode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gccTransMode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcGSTCommAmt As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents gccCommGST As DevExpress.XtraGrid.Columns.GridColumn

    Private DTOrder As DataTable
    Private sFundCode As String
    Private sAgentcode As String
    Private sAccountcode As String
    Private sOriAccCode As String
    Private sAccountName As String
    Private sFundCodeContra As String
    Private sAgentCodeContra As String
    Private sAccountCodeContra As String
    ''' <summary>
    ''' Both arrays are declared without bounds, so they are Nothing until assigned or ReDim'd.
    ''' </summary>
    Private objValidate() As Object
    Private objVisibleIndex() As Object
    ''' <summary>
    ''' Date fields start at Date.MinValue and Double fields at zero until set.
    ''' </summary>
    Private dtStartDate As Date
    Private dtEndDate As Date
    Private dGrossProceed As Double
    Private dUpFrontAmount As Double
    Private dCommAmount As Double
    Private dOrderUnit As Double

    Private dUpfrontGST As Double
    Private dCommGST As Double
    Private dUpfrontRebate As Double
    Private dCommAdj As Double
    Private dBankCharges As Double
    Private dOrderPrice As Double
    Private dCpgUpFrontAmt As Double
    Private dCpgCommAmt As Double
    Private sPlanCode As String
    Private dCheckTotalUnit As Double
    Private dCheckTotalValue As Double
    Private bCalc As Boolean
    Private iBreachFlag As Integer
    Private sBreachDesc As String
    Private iUpfrCalMethod As Integer
    Private iSettLag As Integer
    Private sFundCompanyID As String
    ''' <summary>
    ''' Unlike the Boolean bCalc, this is held as a String, so it starts as Nothing.
    ''' </summary>
    Private reCalOnOff As String
    Private dFundMinAccBalance As Double
End Class
