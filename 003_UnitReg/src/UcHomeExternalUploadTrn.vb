' Designer half of a DevExpress user control that holds the references for choosing an upload file
' and a path, a grid with its view and columns, and the update and generate buttons. It also keeps
' private string, number and date fields for one transaction's codes, amounts, rates and dates,
' shared by the rest of the class. It declares the user32 GetWindowThreadProcessId import and
' frees the component container when the control is disposed.
Imports System.ComponentModel.DataAnnotations
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UcHomeExternalUploadTrn
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents keeps any Handles-bound event handlers attached to whichever control object is
    ''' assigned to these fields.
    ''' </summary>
    Friend WithEvents ButtonEditUpload As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lblSelectFile As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents XtraTabPageEPF As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControlEPF As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewEPF As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BtnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gccStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccBreachDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccBankAccountNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ButtonEditPath As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents BtnGenUploadFile As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gccTransMode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccCommGST As DevExpress.XtraGrid.Columns.GridColumn

#Region "Declaration"

    ''' <summary>
    ''' Until assigned, the string fields are Nothing, the Double fields are 0 and the Date fields
    ''' hold Date.MinValue.
    ''' </summary>
    Private sFundCode As String
    Private sAgentcode As String
    Private sAccountcode As String
    Private sChargeCode As String
    Private sTrnCode As String
    Private sChequeNo As String
    Private sSettleMethod As String
    Private sOrderID As String
    Private dGrossProceed As Double
    Private dUpFrontAmount As Double
    Private dCommAmount As Double
    Private dOrderUnit As Double
    Private dUpfrontGST As Double
    Private dUpFrontRate As Double
    Private dUpfrontRebate As Double
    Private dCommAdj As Double
    Private dBankCharges As Double
    Private dOrderPrice As Double
    Private dNetProceed As Double
    Private dCommBaseAmt As Double
    Private dCommBaseRate As Double
    Private dCheckTotalUnit As Double
    Private dCheckTotalValue As Double
    Private sPlanCode As String
    Private sCampaignCode As String
    Private dtTradeDate As Date
    Private dtValueDate As Date
    Private dtActSettle As Date
    Private dtExpSettle As Date

#Region "Close Windows Excel"

    ''' <summary>
    ''' Declare members are implicitly Shared. The call returns the id of the thread that created
    ''' the window and writes the owning process id into lpdwProcessId, or returns zero when hWnd is
    ''' not a valid window.
    ''' </summary>
    Public Declare Function GetWindowThreadProcessId Lib "user32.dll" (ByVal hWnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer

#End Region

#End Region

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing when no designer component needed a container. When disposing
        ' is False the call comes from finalization, and other managed objects must not be
        ' touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base control releases its handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
