' Sets up the multi-approval screen: the constructor builds the designer controls and attaches one
' shared set of button-press, new-value and spin handlers to each of the fund, agent and account
' combo editors, then calls Initialise to reset the screen. Initialise selects the first selection
' entry and empties the transaction grid. It sets both date pickers to g_dtBizDate, loads each
' combo and shows "ALL" in it, captions the grid columns and clears check-all. Errors in either
' routine go to the "PresentationPolicy" exception policy and are rethrown only when that policy
' asks for it.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Partial Public Class UcHomeMultiApproval
    Inherits DevExpress.XtraEditors.XtraUserControl

    Dim dtAll As New DataTable

    Public Sub New()

        Try
            ' This call is required by the designer.
            InitializeComponent()

            ' Add any initialization after the InitializeComponent() call.
            AddHandler Me.cmbFundCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
            AddHandler Me.cmbFundCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
            AddHandler Me.cmbFundCode.Spin, AddressOf CmbControl_Spin

            AddHandler Me.cmbAgentCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
            AddHandler Me.cmbAgentCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
            AddHandler Me.cmbAgentCode.Spin, AddressOf CmbControl_Spin

            AddHandler Me.cmbAccountCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
            AddHandler Me.cmbAccountCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
            AddHandler Me.cmbAccountCode.Spin, AddressOf CmbControl_Spin

            ' Initialise runs last, once the controls exist and the handlers are attached.
            Initialise()


        Catch ex As Exception

            ' HandleException returns True when the policy wants the exception rethrown, and a
            ' bare Throw keeps the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If

        End Try

    End Sub

    Private Sub Initialise()

        Try
            cmbSelection.SelectedIndex = 0
            ' The grid starts with no data source, so no rows show until data is bound to it.
            gcTrnList.DataSource = Nothing
            dtpStartDate.EditValue = g_dtBizDate
            dtpEndDate.EditValue = g_dtBizDate
            ' Each combo is loaded with an empty second argument.
            LoadCmb(cmbFundCode, "")
            LoadCmb(cmbAgentCode, "")
            LoadCmb(cmbAccountCode, "")
            ' Text is set after the combos are loaded, so each one starts out showing "ALL".
            cmbAccountCode.Text = "ALL"
            cmbFundCode.Text = "ALL"
            cmbAgentCode.Text = "ALL"

            gccSelect.Caption = "Select"
            gccPending.Caption = "Process"
            gccStatus.Caption = "Status"
            gccTrnCode.Caption = "Trn Code"
            gccFundTo.Caption = "Fund To"
            gccFundFrom.Caption = "Fund Code|From"
            gccAccountTo.Caption = "Account To"
            gccOriTo.Caption = "Ori Acc|To"
            gccNameTo.Caption = "Acc Name|To"
            gccAccountFrom.Caption = "Account Code|From"
            gccOriFrom.Caption = "Ori Acc|From"
            gccNameFrom.Caption = "Acc Name|From"
            gccAgentTo.Caption = "Agent To"
            gccAgentFrom.Caption = "Agent Code|From"
            gccqCompanyID.Caption = "CompanyID"
            gccTradeDate.Caption = "Trade Date"
            gccSettleDate.Caption = "Settle Date"
            gccSettleDateTo.Caption = "Settle Date To"
            gccUnits.Caption = "Units"
            gccPrices.Caption = "Prices"
            gccGrossProceed.Caption = "Gross Proceed"
            gccAmount.Caption = "Net Proceed"
            gccBankChargesAmt.Caption = "Bank Charges"
            gccCharges.Caption = "Charges"
            gccSalesChargeRate.Caption = "Actual Sales Charges(%)"
            gccGSTAmount.Caption = "Upfront|Service Tax"
            gccFullRedemption.Caption = "Full Redemption"
            gccBankAccountNo.Caption = "Bank Acc No"
            gccBreachFlag.Caption = "Breach Flag"
            gccBreachDesc.Caption = "Breach Desc"
            gccApprovalRemarks.Caption = "Approval Remarks"
            gccSettleReconKey.Caption = "Payment Reference"
            gccRemarks.Caption = "Remarks"
            gccModeOfTransaction.Caption = "Transaction Mode"
            gccqTranID.Caption = "Tran ID"
            ' Check-all starts unchecked, which matches the empty grid.
            chkCheckAll.Checked = False
        Catch ex As Exception

            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If

        End Try

    End Sub

End Class
