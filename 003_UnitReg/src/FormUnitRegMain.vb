' Main ribbon window of the application. It is an MDI parent hosting two child forms, FormHome and
' FormReport. Most ribbon buttons build a new user control and pass it with a caption to AddUC on
' one of those forms, and a few open modal dialogs instead. Selecting a ribbon page brings the
' matching child form to the front. Closing the window goes through FormClosing, which asks the
' user to confirm (or skips the prompt on a forced logout) and records a session-closed entry in
' the authentication log before the application ends.
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports DevExpress.XtraEditors
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Partial Public Class FormUnitRegMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses can bind to their ItemClick events; of these
    ''' six, only BBIGlobalSettingCalsavo has a handler in this file.
    ''' </summary>
    Friend WithEvents BBIPerfFeeEqualisation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIGlobalSettingCalsavo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBIEmailActivityLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBITransactionBatching As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBITaxRate As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Guards FormClosing: while it is False, closing runs either the confirmation path or the
    ''' forced-logout logging path, and when True both are skipped. Nothing in this file sets it to
    ''' True.
    ''' </summary>
    Private bLogout As Boolean = False

    ''' <summary>
    ''' Skins are set up before InitializeComponent so that the ribbon and controls built by the
    ''' designer code are created with form skinning and the bonus skin set already available.
    ''' </summary>
    Public Sub New()
        InitSkins()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' EnableFormSkins lets the active skin paint form title bars and borders, and
    ''' BonusSkins.Register makes the extra skins from the bonus library selectable; both need to
    ''' run before skinned forms are created.
    ''' </summary>
    Public Sub InitSkins()
        SkinManager.EnableFormSkins()
        BonusSkins.Register()
    End Sub

    ''' <summary>
    ''' Permissions are applied to this form before the child forms are shown, so restricted ribbon
    ''' items are already adjusted when the user first sees the window. Both children become MDI
    ''' children of this form, and FormHome is focused last so it is the active child at start-up.
    ''' Any error is passed to ModExceptionHandler and the main form still opens.
    ''' </summary>
    Private Sub FormUnitRegMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Call CalteNia.SecurityManager.ApplyFormPermission(Me)
            FormHome.MdiParent = Me
            FormReport.MdiParent = Me
            FormHome.Show()
            FormReport.Show()
            FormHome.Focus()
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

#Region "Button Ribbon Pages"

    ''' <summary>
    ''' Keeps the active MDI child in step with the ribbon: moving to the page named "RpHome" brings
    ''' FormHome forward, and "RpReport" brings FormReport forward. The match is on the page Name
    ''' set in the designer, so renaming a page breaks this link. Any other page leaves focus where
    ''' it is.
    ''' </summary>
    Private Sub ribbonControl_SelectedPageChanging(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Ribbon.RibbonPageChangingEventArgs) Handles ribbonControl.SelectedPageChanging
        Try
            If e.Page.Name = "RpHome" Then
                FormHome.Focus()
            ElseIf e.Page.Name = "RpReport" Then
                FormReport.Focus()
            End If
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

#End Region

#Region "Button click Event"


    ''' <summary>
    ''' Application.Exit raises FormClosing on this form, so the logout confirmation and session
    ''' logging there still run, and a No answer cancels the exit.
    ''' </summary>
    Private Sub BBIExit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIExit.ItemClick
        Application.Exit()
    End Sub

    ''' <summary>
    ''' A new control is built on every click, so pressing the button again produces a second
    ''' instance; whether FormHome.AddUC shows a duplicate or reuses the first one is up to AddUC.
    ''' The string argument is the caption the screen is added under.
    ''' </summary>
    Private Sub BBIOrderScreen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIOrderScreen.ItemClick
        Dim OrderUc As New UcHomeOrderScreen
        FormHome.AddUC(OrderUc, "Order Screen")
    End Sub

    Private Sub BBIMultiApproval_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIMultiApproval.ItemClick
        Dim MultiAppUc As New UcHomeMultiApproval
        FormHome.AddUC(MultiAppUc, "Multi Approval Screen")
    End Sub


    Private Sub BBIFundSwitch_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIFundSwitch.ItemClick
        Dim FundSwitchUc As New UcHomeFundSwitch
        FormHome.AddUC(FundSwitchUc, "Fund Switch Screen")
    End Sub

    Private Sub BBITransactionReversal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBITransactionReversal.ItemClick
        Dim ReversalUC As New UcHomeReversal
        FormHome.AddUC(ReversalUC, "Edit and Reversal Screen")
    End Sub

    Private Sub BBISwitchingProcess_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBISwitchingProcess.ItemClick
        Dim SwitchingProcessUC As New UcHomeSwitchingProcess
        FormHome.AddUC(SwitchingProcessUC, "Switching Process")
    End Sub

    Private Sub BBIBookingProcess_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIBookingProcess.ItemClick
        Dim BookingUc As New UcHomeBookingProcess
        FormHome.AddUC(BookingUc, "Booking Process Screen")
    End Sub

    Private Sub BBIBatchProcess_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIBatchProcess.ItemClick
        Dim BatchProcessUc As New UcHomeBatchProcess
        FormHome.AddUC(BatchProcessUc, "Batch Process Screen")
    End Sub

    ''' <summary>
    ''' The same pattern as the other FormHome buttons: construct the screen and hand it to FormHome
    ''' with a caption.
    ''' </summary>
    Private Sub BBIIDEvent_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIIDEvent.ItemClick
        Dim IDEventUC As New UcHomeIncomeDistributionEvent
        FormHome.AddUC(IDEventUC, "Income Distribution Event")
    End Sub

    Private Sub BBIBankAccount_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIBankAccount.ItemClick
        Dim CalsavoBank As New UcHomeCALSAVOBankAccount
        FormHome.AddUC(CalsavoBank, "Bank Account CALSAVO")
    End Sub

    Private Sub BBICampaign_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBICampaign.ItemClick
        Dim CalsavoCampaign As New UcHomeCALSAVOCampaign
        FormHome.AddUC(CalsavoCampaign, "Campaign CALSAVO")
    End Sub

    Private Sub BBIChargeCode_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIChargeCode.ItemClick
        Dim CalsavoCharge As New UcHomeCALSAVOChargeCode
        FormHome.AddUC(CalsavoCharge, "Charge Code CALSAVO")
    End Sub

    Private Sub BBICurrency_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBICurrency.ItemClick
        Dim CalsavoCurrency As New UcHomeCALSAVOCurrency
        FormHome.AddUC(CalsavoCurrency, "Currency CALSAVO")
    End Sub

    Private Sub BBIReportCALSAVO_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIReportCALSAVO.ItemClick
        Dim CalsavoCrystalReport As New UcHomeCALSAVOReport
        FormHome.AddUC(CalsavoCrystalReport, "Report CALSAVO")
    End Sub

    Private Sub BBIFund_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIFund.ItemClick
        Dim CalsavoFund As New UcHomeCALSAVOFund
        FormHome.AddUC(CalsavoFund, "Fund CALSAVO")
    End Sub

    Private Sub BBIFundClass_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIFundClass.ItemClick
        Dim CalsavoFundClass As New UcHomeCALSAVOFundClass
        FormHome.AddUC(CalsavoFundClass, "Fund Class CALSAVO")
    End Sub

    Private Sub BBIFundStructure_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIFundStructure.ItemClick
        Dim CalsavoFundStructure As New UcHomeCALSAVOFundStructure
        FormHome.AddUC(CalsavoFundStructure, "Fund Structure CALSAVO")
    End Sub

    Private Sub BBIFundType_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIFundType.ItemClick
        Dim CalsavoFundType As New UcHomeCALSAVOFundType
        FormHome.AddUC(CalsavoFundType, "Fund Type CALSAVO")
    End Sub

    Private Sub BBIAccount_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAccount.ItemClick
        Dim CalsavoAccount As New UcHomeCALSAVOAccount
        FormHome.AddUC(CalsavoAccount, "Account CALSAVO")
    End Sub

    Private Sub BBIAccountListing_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAccountListing.ItemClick
        Dim AccountListing As New UcHomeAccountListing
        FormHome.AddUC(AccountListing, "Account Listing Screen")
    End Sub

    Private Sub BBIAgent_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAgent.ItemClick
        Dim CalsavoAgent As New UcHomeCALSAVOAgent
        FormHome.AddUC(CalsavoAgent, "Agent CALSAVO")
    End Sub

    Private Sub BBIAgency_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAgency.ItemClick
        Dim CalsavoAgency As New UCHomeCALSAVOAgency
        FormHome.AddUC(CalsavoAgency, "Agency CALSAVO")
    End Sub

    Private Sub BBIAgentAction_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAgentAction.ItemClick
        Dim AgentAction As New UcHomeAgentAction
        FormHome.AddUC(AgentAction, "Agent Action")
    End Sub

    Private Sub BBIAgentListing_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAgentListing.ItemClick
        Dim AgentListing As New UcHomeAgentListing
        FormHome.AddUC(AgentListing, "Agent Listing")
    End Sub

    Private Sub BBIClient_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIClient.ItemClick
        Dim CalsavoClient As New UcHomeCALSAVOClient
        FormHome.AddUC(CalsavoClient, "Client CALSAVO")
    End Sub

    Private Sub BBIJalraNexype_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIJalraNexype.ItemClick
        Dim CalsavoJalraNexype As New UcHomeCALSAVOJalraNexype
        FormHome.AddUC(CalsavoJalraNexype, "Client Type CALSAVO")
    End Sub

    Private Sub BBICommission_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBICommissionChart.ItemClick
        Dim CalsavoCommission As New UcHomeCALSAVOCommissionChart
        FormHome.AddUC(CalsavoCommission, "Commission CALSAVO")
    End Sub

    Private Sub BBICompany_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBICompany.ItemClick
        Dim CalsavoCompany As New UcHomeCALSAVOCompany
        FormHome.AddUC(CalsavoCompany, "Company CALSAVO")
    End Sub

    Private Sub BBICommissionRelationship_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBICommissionRelationship.ItemClick
        Dim CommissionRelationship As New UcHomeCALSAVOCommissionRelationship
        FormHome.AddUC(CommissionRelationship, "Commission Relationship CALSAVO")
    End Sub

    Private Sub BBIAgentComCategory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAgentComCategory.ItemClick
        Dim AgentCommisionCategory As New UcHomeCALSAVOAgentCommisionCategory
        FormHome.AddUC(AgentCommisionCategory, "Agent Commission Category CALSAVO")
    End Sub

    Private Sub BBIFundComCategory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIFundComCategory.ItemClick
        Dim FundCommissionCategory As New UcHomeCALSAVOFundCommissionCategory
        FormHome.AddUC(FundCommissionCategory, "Fund Commission Category CALSAVO")
    End Sub

    Private Sub BBIBenchmark_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIBenchmark.ItemClick
        Dim BenchMark As New UcHomeCALSAVOBenchMark
        FormHome.AddUC(BenchMark, "Benchmark CALSAVO")
    End Sub

    Private Sub BBIUser_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIUser.ItemClick
        Dim UserMgmt As New UcHomeCALSAVOUserManagement
        FormHome.AddUC(UserMgmt, "User Management")
    End Sub

    Private Sub BBIRole_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIRole.ItemClick
        Dim RoleMgmt As New UcHomeCALSAVORoleManagement
        FormHome.AddUC(RoleMgmt, "Role Management")
    End Sub

    Private Sub BBIPermission_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIPermission.ItemClick
        Dim PermissionMgmt As New UcHomeCALSAVOPermission
        FormHome.AddUC(PermissionMgmt, "Permission Management")
    End Sub

    ''' <summary>
    ''' Report screens are added to FormReport instead of FormHome, so they appear in the report
    ''' child form that the "RpReport" ribbon page brings forward.
    ''' </summary>
    Private Sub BBICrystalReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBICrystalReport.ItemClick
        Dim CrystalReport As New UcReportCrystalReport
        FormReport.AddUC(CrystalReport, "Crystal Report")
    End Sub

    ''' <summary>
    ''' Like the Crystal Report button, this adds its control to FormReport rather than FormHome.
    ''' </summary>
    Private Sub BBIExcelReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIExcelReport.ItemClick
        Dim ExcelReport As New UcReportExcelReport
        FormReport.AddUC(ExcelReport, "Excel Report")
    End Sub

    Private Sub BBIPlan_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIPlan.ItemClick
        Dim CalsavoPlan As New UcHomeCALSAVOPlan
        FormHome.AddUC(CalsavoPlan, "Plan CALSAVO")
    End Sub

    Private Sub BBITrailerComType_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBITrailerComType.ItemClick
        Dim CalsavoTrailerCom As New UcHomeCALSAVOTrailerCommissionType
        FormHome.AddUC(CalsavoTrailerCom, "Trailer Commission Type CALSAVO")
    End Sub

    Private Sub BBIRunNo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIRunNo.ItemClick
        Dim CalsavoRunNo As New UcHomeCALSAVORunNo
        FormHome.AddUC(CalsavoRunNo, "Running Number CALSAVO")
    End Sub

    Private Sub BBICounterParty_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBICounterParty.ItemClick
        Dim CalsavoCounterParty As New UcHomeCALSAVOCounterParty
        FormHome.AddUC(CalsavoCounterParty, "Counter Party CALSAVO")
    End Sub

    Private Sub BBIChangePassword_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim childform As New FormHomeChangePassword
        childform.Set_UserID(CalteNia.SecurityManager.CurrentUser.qUserID)
        childform.ShowDialog()
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the wizard closes. A form shown modally is not disposed when it
    ''' closes, so Dispose is called here to release its resources.
    ''' </summary>
    Private Sub BBIWizard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIWizard.ItemClick
        Dim FormWizard As New FormWizard
        FormWizard.ShowDialog()
        FormWizard.Dispose()
    End Sub

    Private Sub BBIFundPrice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIFundPrice.ItemClick
        Dim FundPrice As New UcHomeCALSAVOFundPrice
        FormHome.AddUC(FundPrice, "Fund Price")
    End Sub


    Private Sub BBIAccountCAT_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAccountCAT.ItemClick
        Dim AccountCAT As New UCHomeCALSAVOAccountCAT
        FormHome.AddUC(AccountCAT, "AccountCAT")
    End Sub

    Private Sub BBIAgentType_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAgentType.ItemClick
        Dim AgentType As New UCHomeCALSAVOAgentType
        FormHome.AddUC(AgentType, "Agent Type")
    End Sub
    Private Sub BBISubAgentType_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBISubAgentType.ItemClick
        Dim AgentType As New UCHomeCALSAVOSubAgentType
        FormHome.AddUC(AgentType, "Sub Agent Type")
    End Sub

    Private Sub BBIGlobalCalsavo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIGlobalCalsavo.ItemClick
        Dim UcGlobal As New UcHomeGlobal
        FormHome.AddUC(UcGlobal, "Global Calsavo")
    End Sub

    ''' <summary>
    ''' A modal settings dialog that is disposed after it closes. Errors from constructing or
    ''' showing it go to ModExceptionHandler, so a failure leaves the main window running.
    ''' </summary>
    Private Sub BBIGlobalSettingCalsavo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIGlobalSettingCalsavo.ItemClick
        Try
            Dim childform As New FormGlobalSetting
            childform.ShowDialog()
            childform.Dispose()
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub BBIExternalUploadTrn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIExternalUploadTrn.ItemClick
        Dim UcExternalUpload As New UcHomeExternalUploadTrn
        FormHome.AddUC(UcExternalUpload, "External Upload Screen")
    End Sub

    ''' <summary>
    ''' The Handles clause ties this method to BBIClientView, whatever its name suggests, and it
    ''' opens the Client View screen.
    ''' </summary>
    Private Sub BBIAccountHolding_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIClientView.ItemClick
        Dim UcAccountHolding As New UcClientView
        FormHome.AddUC(UcAccountHolding, "Client View")
    End Sub

    Private Sub BBIIDIncDistMethod_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIIDIncDistMethod.ItemClick
        Dim UcIDIncDistMethod As New UcHomeIncomeDistMethod
        FormHome.AddUC(UcIDIncDistMethod, "Income Distribution Method")
    End Sub

    Private Sub BBIRolling_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIRollingProcess.ItemClick
        Dim UcRollProcess As New UCHomeRollProcess
        FormHome.AddUC(UcRollProcess, "Rolling Process")
    End Sub

    Private Sub BBIAgentGroup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAgentGroup.ItemClick
        Dim UcAgentGroup As New UcHomeCALSAVOAgentGroup
        FormHome.AddUC(UcAgentGroup, "Agent Group")
    End Sub

    ''' <summary>
    ''' Opens as a modal dialog instead of a FormHome screen, so the user must close it before
    ''' returning to the main window. It is disposed afterwards for the same reason as the wizard.
    ''' </summary>
    Private Sub BBIAgentGroupAssign_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAgentGroupAssign.ItemClick
        Dim formAgentGroupAssign As New FormCALSAVOAgentGroupAssign
        formAgentGroupAssign.ShowDialog()
        formAgentGroupAssign.Dispose()
    End Sub

    Private Sub BBIAgentFundTrailer_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAgentFundTrailer.ItemClick
        Dim UcAgentFundTrailer As New UcHomeCALSAVOAgentFundTrailer
        FormHome.AddUC(UcAgentFundTrailer, "Agent Fund Trailer")
    End Sub
    Private Sub BBIHoliday_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIHoliday.ItemClick
        Dim UcCALSAVOHoliday As New UcHomeCALSAVOHoliday
        FormHome.AddUC(UcCALSAVOHoliday, "Holiday")
    End Sub

    ''' <summary>
    ''' The settlement control is hosted in FormHome like the maintenance screens, not in
    ''' FormReport.
    ''' </summary>
    Private Sub BBISettlementTrn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBISettlementTrn.ItemClick
        Dim UcSimpleSettlement As New UcRPSimpleSettlement
        FormHome.AddUC(UcSimpleSettlement, "Settlement Transaction")
    End Sub

    ''' <summary>
    ''' Same modal-dialog pattern as the global settings button: show, dispose, and report any error
    ''' through ModExceptionHandler.
    ''' </summary>
    Private Sub BBISecurityPolicy_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBISecurityPolicy.ItemClick
        Try
            Dim childform As New FormSettingSecurityPolicy
            childform.ShowDialog()
            childform.Dispose()
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

#End Region

#Region "Logout & Exit...."

    ''' <summary>
    ''' Decides whether the window may close. If bLogout is True nothing runs and the close goes
    ''' ahead. If g_bForceLogOut is False the user is asked through Logout, and a False result sets
    ''' e.Cancel so the window stays open. If g_bForceLogOut is True there is no prompt and the
    ''' session-closed entry is logged directly. An exception is passed to the "PresentationPolicy"
    ''' exception policy, which may ask for a rethrow.
    ''' </summary>
    Private Sub FormUnitRegMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            If bLogout = False Then 'user hv not logout & not force logout then, only can exit
                If g_bForceLogOut = False Then
                    If Logout() = False Then
                        e.Cancel = True 'Cancel Form exit
                        Exit Try
                    End If
                Else
                    Dim hostName As String = System.Net.Dns.GetHostName()
                    ' The IP address is the last entry in the DNS address list for this machine's
                    ' own host name. If that list is empty, Last throws, the log call is skipped,
                    ' and the exception reaches the policy handler below.
                    Dim ipAddress As String = System.Net.Dns.GetHostEntry(hostName).AddressList.Last.ToString
                    ' Records a SessionClosed authentication result for the current user, together
                    ' with the resolved address and the machine name. The Logout function makes
                    ' the same call on its confirmed path.
                    URServices.SecurityService.Update_UserAuthenticationLog(CalteNia.RS_SecurityService.ClassSecurityAuthenticationResult.SessionClosed, SecurityManager.CurrentUser.qUserID, ipAddress, System.Environment.MachineName)
                End If
            End If
        Catch ex As Exception
            ' HandleException returns True when the configured policy asks for the exception to be
            ' rethrown, and the bare Throw rethrows it with its original stack trace. Otherwise
            ' the exception is absorbed and the close goes ahead.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Returns True when the window may close and False to keep it open. If the user answers Yes,
    ''' the session-closed entry is logged and the result is True. If the user answers No, the
    ''' result is False and FormClosing cancels the close.
    ''' </summary>
    Private Function Logout() As Boolean
        Dim exit_result As Boolean
        Try
            If XtraMessageBox.Show("Confirm Logout?", "Logout", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Dim hostName As String = System.Net.Dns.GetHostName()
                Dim ipAddress As String = System.Net.Dns.GetHostEntry(hostName).AddressList.Last.ToString
                URServices.SecurityService.Update_UserAuthenticationLog(CalteNia.RS_SecurityService.ClassSecurityAuthenticationResult.SessionClosed, SecurityManager.CurrentUser.qUserID, ipAddress, System.Environment.MachineName)
                exit_result = True
            Else
                exit_result = False
            End If

        Catch ex As Exception
            ' Any failure after the prompt, such as a DNS lookup error or a failed call to the
            ' security service, still returns True. The application then closes without a logged
            ' session-closed entry instead of trapping the user in an open window.
            exit_result = True
        End Try
        Return exit_result
    End Function

    ''' <summary>
    ''' Opens the session management screen modally, and any error goes to ModExceptionHandler.
    ''' </summary>
    Private Sub BBIUserSessionManagement_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIUserSessionManagement.ItemClick
        Try
            Dim childform As New FormUserSessionManagement
            childform.ShowDialog()
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Wrapped in Try so that an exception from building the trailer commission control or adding
    ''' it to FormHome is reported rather than left unhandled.
    ''' </summary>
    Private Sub BBITrailerComm_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBITrailerComm.ItemClick
        Try
            Dim UcCALSAVOTrailerCom As New UcHomeCALSAVOTrailerComm
            FormHome.AddUC(UcCALSAVOTrailerCom, "Trailer Commission")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Bound to the BBIChangePassword button through its Handles clause. The current user's ID is
    ''' passed in with Set_UserID before ShowDialog, so the dialog already knows whose password to
    ''' change when it opens, and the dialog is disposed once it closes.
    ''' </summary>
    Private Sub BtnChangePassword_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIChangePassword.ItemClick
        Try
            Dim FormChangePwd As New FormHomeChangePassword
            FormChangePwd.Set_UserID(CalteNia.SecurityManager.CurrentUser.qUserID)
            FormChangePwd.ShowDialog()
            FormChangePwd.Dispose()

        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub


    ''' <summary>
    ''' The logout button only requests an exit. The confirmation prompt and the session-closed
    ''' logging both happen in FormClosing, which Application.Exit triggers, so answering No there
    ''' keeps the application running.
    ''' </summary>
    Private Sub BtnLogout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBILogout.ItemClick
        Try
            Application.Exit()

        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Same guarded pattern as the trailer commission button: construction or AddUC errors are sent
    ''' to ModExceptionHandler.
    ''' </summary>
    Private Sub BBIAgentPayment_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBIAgentPayment.ItemClick
        Try
            Dim UcAgentPayment As New UcHomeAgentPayment
            FormHome.AddUC(UcAgentPayment, "Agent Payment")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the switch group screen in FormHome, with errors reported through ModExceptionHandler
    ''' like the other guarded handlers.
    ''' </summary>
    Private Sub BBISwitchGroup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBISwitchGroup.ItemClick
        Try
            Dim Uc As New UCHomeCALSAVOSwitchGroup
            FormHome.AddUC(Uc, "Switch Group")
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

#End Region

End Class
