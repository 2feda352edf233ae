Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Partial Public Class UcHomeOrderScreen
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region " Constructor / Load "

    ''' <summary>
    ''' Nine lookups share one ButtonPressed handler and one Spin handler; LoadCmb picks each list's
    ''' source from the control's name.
    ''' </summary>
    Public Sub New()
        Try
            InitializeComponent()

            For Each cmb As DevExpress.XtraEditors.LookUpEdit In New DevExpress.XtraEditors.LookUpEdit() {cmbFundCode, cmbAccountCode, cmbAgentCode, cmbPlanCode, cmbCampaignCode,
                                                                                                         cmbEFundCode, cmbEAccountCode, cmbEAgentCode, cmbBankAccNo}
                AddHandler cmb.ButtonPressed, AddressOf CmbControl_ButtonPressed
                AddHandler cmb.Spin, AddressOf CmbControl_Spin
            Next

            ' Initialise has to run after InitializeComponent because it loads lookups and sets
            ' editors.
            Initialise()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' bCalc stays False during setup, so the change handlers fired by loading and resetting do not
    ''' fetch charges, run compliance or derive units and gross. It is set to True at the end.
    ''' </summary>
    Private Sub Initialise()
        bCalc = False
        reCalOnOff = True

        ' The grid is bound to an empty order table before anything else, so Save has a table to
        ' check.
        NewOrderTable()

        LoadCmb(cmbFundCode) : LoadCmb(cmbAccountCode) : LoadCmb(cmbAgentCode) : LoadCmb(cmbPlanCode)
        LoadCmb(cmbEFundCode) : LoadCmb(cmbEAccountCode) : LoadCmb(cmbEAgentCode)
        ' The enquiry filters start at "ALL", which matches the entry their lookups add with
        ' v_bAddAll.
        cmbEFundCode.EditValue = "ALL" : cmbEAccountCode.EditValue = "ALL" : cmbEAgentCode.EditValue = "ALL"
        dtpEStartDate.EditValue = g_dtBizDate
        dtpEEndDate.EditValue = g_dtBizDate

        ' ResetEntry restores bCalc to the value it found, which is False here, so it stays off
        ' until the next line.
        ResetEntry()
        bCalc = True
    End Sub

    ''' <summary>The grid takes a new, empty list of orders to key; they take their ID and audit fields when saved.</summary>
    Private Sub NewOrderTable()
        ' Clearing the primary key and allowing nulls in every column lets unsaved rows be added
        ' while they still lack values the typed table would otherwise demand.
        DTOrder = New RS_TransactionService.dsTransaction.UnitOrderDataTable
        DTOrder.PrimaryKey = Nothing
        For Each col As DataColumn In DTOrder.Columns
            col.AllowDBNull = True
        Next
        ' AccountName and OriAccCode are extra columns for display; btnAddToGrid fills them from
        ' the cached account details.
        DTOrder.Columns.Add("AccountName")
        DTOrder.Columns.Add("OriAccCode")
        gcOrderList.DataSource = DTOrder
    End Sub

    ''' <summary>Clears the entry side for the next order; the grid keeps what was added.</summary>
    Private Sub ResetEntry()
        ' bCalc is saved and restored, so this works both during Initialise (off) and at run time
        ' (on); while it is off, the change handlers fired by the clearing below fetch no charges.
        Dim bOld As Boolean = bCalc
        bCalc = False
        txtOrderID.Text = ""
        ' Index 0 is a buy, stored as "UP", and 1 is a sell, stored as "UR". Setting it raises
        ' cmbTrnCode_SelectedIndexChanged, which disables full redemption for buys.
        cmbTrnCode.SelectedIndex = 0
        RGInvestMode.SelectedIndex = 0
        cmbTransMode.SelectedIndex = 0
        dtpTradeDate.EditValue = g_dtBizDate
        dtpValueDate.EditValue = g_dtBizDate
        dtpExpSettleDate.EditValue = g_dtBizDate
        dtpActualSettle.EditValue = g_dtBizDate
        cmbFundCode.EditValue = Nothing : cmbAccountCode.EditValue = Nothing : cmbAgentCode.EditValue = Nothing
        cmbPlanCode.EditValue = Nothing : cmbCampaignCode.EditValue = Nothing : cmbBankAccNo.EditValue = Nothing
        ' The cached codes are cleared explicitly, because an editor that was already Nothing
        ' raises no change event to clear them.
        sFundCode = "" : sAccountcode = "" : sAgentcode = "" : sPlanCode = "" : sAccountName = "" : sOriAccCode = ""
        For Each c As DevExpress.XtraEditors.CalcEdit In New DevExpress.XtraEditors.CalcEdit() {calcOrderPrice, calcOrderUnits, calcGrossProceed, calcNetProceed, calcUpfChargeRate,
                calcUpfChargeAmt, calcCpgUpfrontAmt, CalcUpfrontGSTAmt, calcUpfRebate, calcBankCharges, calcBaseCommAmt, calcCpgCommAmt, calcCommAdj, CalcGSTCommAmt, calcTotUpfCharge, calcTotCommAmt}
            ' Zeroing the editors raises their change handlers, but the doubles are also zeroed
            ' below, since dBankCharges is copied only when its editor loses focus.
            c.Value = 0
        Next
        dGrossProceed = 0 : dOrderUnit = 0 : dOrderPrice = 0 : dUpFrontAmount = 0 : dCpgUpFrontAmt = 0 : dUpfrontGST = 0 : dUpfrontRebate = 0
        dBankCharges = 0 : dCommAmount = 0 : dCpgCommAmt = 0 : dCommAdj = 0 : dCommGST = 0
        txtChequeNo.Text = "" : txtReferenceId.Text = "" : txtReleaseControl.Text = "" : txtEPFTransactionCode.Text = "" : mmRemarks.Text = ""
        txtChargeCode.Text = ""
        chkFullRedeem.Checked = False
        ' Clearing the breach state matters because ComplianceCheck keeps the previous flag and
        ' text when no row comes back, which would carry a breach into the next order.
        iBreachFlag = 0 : sBreachDesc = ""
        ListBreachDetails.Items.Clear()
        SetKeyControlColour()
        bCalc = bOld
    End Sub

    ''' <summary>
    ''' Entry lookups load without an "ALL" entry, while the enquiry lookups add one; a name not
    ''' listed loads nothing.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case v_ObjCmb.Name
                Case "cmbFundCode" : QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey)
                Case "cmbAccountCode" : QuickCMBLoad("ACCOUNTSDF", v_ObjCmb, v_sKey)
                Case "cmbAgentCode" : QuickCMBLoad("AGENTSDF", v_ObjCmb, v_sKey)
                Case "cmbPlanCode" : QuickCMBLoad("PLANSDF", v_ObjCmb, v_sKey)
                Case "cmbCampaignCode" : QuickCMBLoad("CAMPAIGNSDF", v_ObjCmb, v_sKey)
                Case "cmbBankAccNo" : QuickCMBLoad("BANKACCOUNTSDF", v_ObjCmb, v_sKey)
                Case "cmbEFundCode" : QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, v_bAddAll:=True)
                Case "cmbEAccountCode" : QuickCMBLoad("ACCOUNTSDF", v_ObjCmb, v_sKey, v_bAddAll:=True)
                Case "cmbEAgentCode" : QuickCMBLoad("AGENTSDF", v_ObjCmb, v_sKey, v_bAddAll:=True)
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Spin is swallowed so the wheel or arrow keys cannot step a code and set off the lookups,
    ''' charges and compliance for each code passed.
    ''' </summary>
    Private Sub CmbControl_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs)
        e.Handled = True
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Only the drop-down button reloads the list, which keeps the lists current without
            ' loading them on each keystroke.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
                LoadCmb(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

#End Region

#Region " Lookups "

    Private Sub cmbFundCode_EditValueChanged(sender As Object, e As EventArgs) Handles cmbFundCode.EditValueChanged
        Try
            ' An empty fund exits before the fund details are read, leaving the company ID,
            ' minimum balance and settlement lag from the previous fund.
            sFundCode = If(cmbFundCode.EditValue Is Nothing, "", CStr(cmbFundCode.EditValue))
            If sFundCode = "" Then Exit Sub
            sFundCompanyID = URServices.UtilitiesService.GetDesc("qCompanyID", "FundCalsavo", "qFundCode", sFundCode, "")
            ' Val turns an empty or non-numeric lookup into 0, so a fund without a minimum balance
            ' or lag gets 0.
            dFundMinAccBalance = Val(URServices.UtilitiesService.GetDesc("MinAccBalance", "FundCalsavo", "qFundCode", sFundCode, ""))
            iSettLag = Val(URServices.UtilitiesService.GetDesc("SettlementLag", "FundCalsavo", "qFundCode", sFundCode, ""))
            ' Order matters here. The settlement date comes first. The campaign is next because it
            ' may set the campaign code that CalcCharges requires. Compliance is last, after the
            ' new charges. Each step returns on its own when another code is still missing.
            SetSettDate()
            GetCampaign()
            CalcCharges()
            ComplianceCheck()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub cmbAccountCode_EditValueChanged(sender As Object, e As EventArgs) Handles cmbAccountCode.EditValueChanged
        Try
            sAccountcode = If(cmbAccountCode.EditValue Is Nothing, "", CStr(cmbAccountCode.EditValue))
            If sAccountcode = "" Then Exit Sub
            ' Name and original code are cached for the grid row that btnAddToGrid builds.
            sAccountName = URServices.UtilitiesService.GetDesc("AccountName", "AccountCalsavo", "qAccountCode", sAccountcode, "")
            sOriAccCode = URServices.UtilitiesService.GetDesc("OriAccCode", "AccountCalsavo", "qAccountCode", sAccountcode, "")
            ' The account's own agent and bank account are offered first.
            If cmbAgentCode.EditValue Is Nothing OrElse CStr(cmbAgentCode.EditValue) = "" Then
                ' The account's agent is filled in only when no agent is chosen. Setting it raises
                ' cmbAgentCode_EditValueChanged, which runs the campaign, charges and compliance,
                ' and they run again below.
                Dim sAgent As String = URServices.UtilitiesService.GetDesc("qAgentCode", "AccountCalsavo", "qAccountCode", sAccountcode, "")
                If sAgent <> "" Then cmbAgentCode.EditValue = sAgent
            End If
            Dim sBankAcc As String = URServices.UtilitiesService.GetDesc("BankAccountNo", "AccountCalsavo", "qAccountCode", sAccountcode, "")
            ' The account's bank account replaces any chosen one whenever the account has one.
            If sBankAcc <> "" Then cmbBankAccNo.EditValue = sBankAcc
            GetCampaign()
            CalcCharges()
            ComplianceCheck()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub cmbAgentCode_EditValueChanged(sender As Object, e As EventArgs) Handles cmbAgentCode.EditValueChanged
        Try
            sAgentcode = If(cmbAgentCode.EditValue Is Nothing, "", CStr(cmbAgentCode.EditValue))
            If sAgentcode = "" Then Exit Sub
            ' The settlement date is taken again because GetSettDate is keyed by the agent as well
            ' as the fund.
            SetSettDate()
            GetCampaign()
            CalcCharges()
            ComplianceCheck()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub cmbPlanCode_EditValueChanged(sender As Object, e As EventArgs) Handles cmbPlanCode.EditValueChanged
        ' A plan may be empty and only feeds the campaign lookup. Charges are not recalculated
        ' here but when the campaign editor loses focus or another code or amount changes.
        sPlanCode = If(cmbPlanCode.EditValue Is Nothing, "", CStr(cmbPlanCode.EditValue))
        GetCampaign()
    End Sub

    Private Sub cmbTrnCode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTrnCode.SelectedIndexChanged
        ' Full redemption only applies to sells.
        chkFullRedeem.Enabled = (cmbTrnCode.SelectedIndex = 1)
        ' Going back to a buy clears full redemption so a hidden tick cannot later skip the
        ' compliance call or the amount check on add.
        If cmbTrnCode.SelectedIndex = 0 Then chkFullRedeem.Checked = False
        SetKeyControlColour()
        ' The trade type changes the direction sent for charges ("B" or "S") and the compliance
        ' code ("UP" or "UR"), so both are asked again.
        CalcCharges()
        ComplianceCheck()
    End Sub

    Private Sub RGInvestMode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RGInvestMode.SelectedIndexChanged
        ' In amount mode (0) the gross is typed and the units follow; in unit mode (1) the reverse
        ' applies, so the editor that follows is made read-only.
        calcGrossProceed.Properties.ReadOnly = (RGInvestMode.SelectedIndex = 1)
        calcOrderUnits.Properties.ReadOnly = (RGInvestMode.SelectedIndex = 0)
        SetKeyControlColour()
    End Sub

    Private Sub SetSettDate()
        ' The two calls differ only in their last argument, 0 or 1, and fill the expected and the
        ' actual settlement dates respectively.
        If sFundCode <> "" And sAgentcode <> "" And dtpValueDate.EditValue IsNot Nothing Then
            dtpExpSettleDate.EditValue = URServices.TransactionService.GetSettDate(sFundCode, sAgentcode, IIf(cmbTrnCode.SelectedIndex = 0, "UP", "UR"), dtpValueDate.EditValue, 0)
            dtpActualSettle.EditValue = URServices.TransactionService.GetSettDate(sFundCode, sAgentcode, IIf(cmbTrnCode.SelectedIndex = 0, "UP", "UR"), dtpValueDate.EditValue, 1)
        End If
    End Sub

    Private Sub GetCampaign()
        ' A campaign needs fund, agent and account. The plan may be empty and is sent as it is.
        If sFundCode <> "" And sAgentcode <> "" And sAccountcode <> "" Then
            ' The campaign list is reloaded before the active code is set, so that code is in the
            ' list.
            LoadCmb(cmbCampaignCode)
            Dim sCampaign As String = URServices.GeneralService.GetActiveCampaignCode(dtpTradeDate.EditValue, sFundCode, sPlanCode, sAgentcode, sAccountcode)
            ' An empty result leaves whatever campaign was selected before.
            If sCampaign <> "" Then cmbCampaignCode.EditValue = sCampaign
        End If
    End Sub

#End Region

#Region " Amounts "

    ''' <summary>
    ''' Nothing, DBNull and empty text all read as 0. Any other value goes through CDbl, which
    ''' throws on text that is not numeric.
    ''' </summary>
    Private Function CalcValue(ByVal c As DevExpress.XtraEditors.CalcEdit) As Double
        Return If(c.EditValue Is Nothing OrElse IsDBNull(c.EditValue) OrElse c.EditValue.ToString = "", 0, CDbl(c.EditValue))
    End Function

    Private Sub calcGrossProceed_EditValueChanged(sender As Object, e As EventArgs) Handles calcGrossProceed.EditValueChanged
        ' In amount mode, gross 1000 at price 2.5 gives 400.0000 units, rounded to 4 places; a
        ' zero price leaves the units as they were.
        dGrossProceed = CalcValue(calcGrossProceed)
        ' By amount, the units follow the gross at the order price.
        If bCalc And RGInvestMode.SelectedIndex = 0 And dOrderPrice <> 0 Then calcOrderUnits.Value = CDec(Math.Round(dGrossProceed / dOrderPrice, 4, MidpointRounding.AwayFromZero))
        ' CalcOthers refreshes the net and the rates on each change, but the charges themselves
        ' are fetched only when the editor is left.
        If bCalc Then CalcOthers()
    End Sub

    Private Sub calcOrderUnits_EditValueChanged(sender As Object, e As EventArgs) Handles calcOrderUnits.EditValueChanged
        ' In unit mode, 400 units at 2.5 give gross 1000.00, rounded to 2 places. The gross
        ' handler then stores it but does not derive units back in that mode, so the two handlers
        ' do not loop.
        dOrderUnit = CalcValue(calcOrderUnits)
        ' By units, the gross follows the units at the order price.
        If bCalc And RGInvestMode.SelectedIndex = 1 And dOrderPrice <> 0 Then calcGrossProceed.Value = CDec(Math.Round(dOrderUnit * dOrderPrice, 2, MidpointRounding.AwayFromZero))
    End Sub

    Private Sub calcOrderPrice_EditValueChanged(sender As Object, e As EventArgs) Handles calcOrderPrice.EditValueChanged
        dOrderPrice = CalcValue(calcOrderPrice)
        ' A price of 0 leaves units and gross unchanged instead of dividing by zero.
        If bCalc And dOrderPrice <> 0 Then
            If RGInvestMode.SelectedIndex = 0 Then
                calcOrderUnits.Value = CDec(Math.Round(dGrossProceed / dOrderPrice, 4, MidpointRounding.AwayFromZero))
            Else
                calcGrossProceed.Value = CDec(Math.Round(dOrderUnit * dOrderPrice, 2, MidpointRounding.AwayFromZero))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks a net the user typed, so the net values written by CalcOthers never set off the solve
    ''' for gross.
    ''' </summary>
    Private bNetTyped As Boolean

    Private Sub calcNetProceed_EditValueChanged(sender As Object, e As EventArgs) Handles calcNetProceed.EditValueChanged
        ' A net being typed (a change per key) stands as typed until the box is left.
        If calcNetProceed.Focused Then bNetTyped = True
    End Sub

    Private Sub calcNetProceed_LostFocus(sender As Object, e As EventArgs) Handles calcNetProceed.LostFocus
        ' By amount, leaving a net typed gives the gross whose charges leave it: the upfront share of
        ' the gross is the upfront and campaign rates shown (on the gross, or by the fund's method 1 on
        ' the amount after charges: rate / (1 + rate)) with their tax, the rebate (taxed), bank charges
        ' and fixed tax come on top; a buy takes them off, a sell adds them. The charges and units of
        ' that gross are then asked as when the gross is left.
        If bNetTyped And bCalc And RGInvestMode.SelectedIndex = 0 Then
            ' iSign is -1 for a buy, where charges come off the gross, and +1 for a sell, where
            ' they are added.
            Dim iSign As Integer = If(cmbTrnCode.SelectedIndex = 0, -1, 1)
            Dim sTax As String = If(cmbTrnCode.SelectedIndex = 0, "UPF", "USF")
            Dim dTax As Double = URServices.UtilitiesService.g_dGSTRate(sTax, dtpValueDate.EditValue)
            ' The campaign rate is read back from its percentage text, so "1.50%" becomes 0.015
            ' and is added to the upfront rate.
            Dim dRate As Double = CalcValue(calcUpfChargeRate) + Val(txtCpgUpFrontRate.Text.Replace("%", "")) / 100
            GetUpFrCalMethod()
            ' Method 1 shows a markup on the amount after charges, so it is turned back into a
            ' share of gross: 0.0526 / 1.0526 gives about 0.05.
            If iUpfrCalMethod <> 0 Then dRate = dRate / (1 + dRate)
            ' The rebate is taxed at the same rate as the upfront charge, while bank charges and
            ' the fixed tax amount are added as they are.
            Dim dFixed As Double = dUpfrontRebate * (1 + dTax) + dBankCharges + URServices.UtilitiesService.g_dGSTFixAmt(sTax, dtpValueDate.EditValue)
            ' Buy at rate 0.05 and tax 0.06 with no fixed parts: net 947 gives gross 947 / (1 -
            ' 0.05 × 1.06) = 947 / 0.947 = 1000.00.
            calcGrossProceed.Value = CDec(Math.Round((CalcValue(calcNetProceed) - iSign * dFixed) / (1 + iSign * dRate * (1 + dTax)), 2, MidpointRounding.AwayFromZero))
            ' Setting the gross has already derived the units through its change handler; calling
            ' the leave handler fetches the charges and runs compliance for the new gross.
            calcAmount_LostFocus(calcGrossProceed, e)
        End If
        ' The mark is cleared on every leave, so leaving the net again without typing solves
        ' nothing.
        bNetTyped = False
    End Sub

    Private Sub calcUpfChargeRate_EditValueChanged(sender As Object, e As EventArgs) Handles calcUpfChargeRate.EditValueChanged
        ' A rate typed by the user overrides the chart; CalcCharges sets it itself with reCalOnOff off.
        If bCalc And reCalOnOff Then CalcCharges(True)
    End Sub

    ''' <summary>
    ''' This handler and the ones below mirror each editor into the double that CalcOthers and the
    ''' grid row read. CalcOthers writes the doubles back into these editors, so each round trip
    ''' stores the same value.
    ''' </summary>
    Private Sub calcUpfChargeAmt_EditValueChanged(sender As Object, e As EventArgs) Handles calcUpfChargeAmt.EditValueChanged
        dUpFrontAmount = CalcValue(calcUpfChargeAmt)
    End Sub

    Private Sub calcCpgUpfrontAmt_EditValueChanged(sender As Object, e As EventArgs) Handles calcCpgUpfrontAmt.EditValueChanged
        dCpgUpFrontAmt = CalcValue(calcCpgUpfrontAmt)
    End Sub

    Private Sub CalcUpfrontGSTAmt_EditValueChanged(sender As Object, e As EventArgs) Handles CalcUpfrontGSTAmt.EditValueChanged
        dUpfrontGST = CalcValue(CalcUpfrontGSTAmt)
    End Sub

    Private Sub calcUpfRebate_EditValueChanged(sender As Object, e As EventArgs) Handles calcUpfRebate.EditValueChanged
        dUpfrontRebate = CalcValue(calcUpfRebate)
    End Sub

    Private Sub calcBaseCommAmt_EditValueChanged(sender As Object, e As EventArgs) Handles calcBaseCommAmt.EditValueChanged
        dCommAmount = CalcValue(calcBaseCommAmt)
    End Sub

    Private Sub calcCpgCommAmt_EditValueChanged(sender As Object, e As EventArgs) Handles calcCpgCommAmt.EditValueChanged
        dCpgCommAmt = CalcValue(calcCpgCommAmt)
    End Sub

    Private Sub calcCommAdj_EditValueChanged(sender As Object, e As EventArgs) Handles calcCommAdj.EditValueChanged
        dCommAdj = CalcValue(calcCommAdj)
    End Sub

    ''' <summary>Leaving the gross, units or price asks the charges and the compliance check again.</summary>
    Private Sub calcAmount_LostFocus(sender As Object, e As EventArgs) Handles calcGrossProceed.LostFocus, calcOrderUnits.LostFocus, calcOrderPrice.LostFocus
        ' Both run on every leave, even when the value did not change, so each leave is a fresh
        ' call to both services.
        CalcCharges()
        ComplianceCheck()
    End Sub

    ''' <summary>Leaving an upfront part recomputes its GST; leaving a commission part its GST.</summary>
    Private Sub calcUpfront_LostFocus(sender As Object, e As EventArgs) Handles calcCpgUpfrontAmt.LostFocus, calcUpfRebate.LostFocus
        ' The upfront GST is rebuilt from the new upfront parts before CalcOthers shows the totals
        ' and the net.
        CalcUpfrontGST()
        CalcOthers()
    End Sub

    Private Sub calcComm_LostFocus(sender As Object, e As EventArgs) Handles calcBaseCommAmt.LostFocus, calcCpgCommAmt.LostFocus, calcCommAdj.LostFocus
        CalcCommGST()
        CalcOthers()
    End Sub

    Private Sub calcBankCharges_LostFocus(sender As Object, e As EventArgs) Handles calcBankCharges.LostFocus
        ' Bank charges reach dBankCharges only here, on leave, unlike the other amounts, which are
        ' copied on each change.
        dBankCharges = CalcValue(calcBankCharges)
        CalcOthers()
    End Sub

    ''' <summary>
    ''' A typed GST is kept as typed, because its change handler has already stored it, and only the
    ''' totals and net are refreshed.
    ''' </summary>
    Private Sub CalcUpfrontGSTAmt_LostFocus(sender As Object, e As EventArgs) Handles CalcUpfrontGSTAmt.LostFocus
        CalcOthers()
    End Sub

    ''' <summary>The fund's upfront calculation method (0: on gross, 1: on the amount after charges).</summary>
    Private Sub GetUpFrCalMethod()
        ' Val makes an empty or non-numeric method 0, so such funds are charged on gross.
        If sFundCode <> "" Then
            iUpfrCalMethod = Val(URServices.UtilitiesService.GetDesc("UpFrontCalcMethod", "FundCalsavo", "qFundCode", sFundCode, ""))
        Else
            iUpfrCalMethod = 0
        End If
    End Sub

    ''' <summary>
    ''' A sell may not take more units than the account can redeem, nor leave less than the fund's
    ''' minimum balance (v_sCode "MIN_UNIT_BAL"); a breach is added to the list when v_bAdd.
    ''' </summary>
    Private Sub CheckUnitNValueRedeem(ByVal v_sCode As String, ByVal v_bAdd As Boolean)
        ' Only sells with fund, account and agent chosen, and with bCalc on, are checked; anything
        ' else leaves the check totals as they were.
        If cmbTrnCode.SelectedIndex <> 1 Or sFundCode = "" Or sAccountcode = "" Or sAgentcode = "" Or Not bCalc Then Exit Sub
        Dim dt As RS_TransactionService.dsTransaction.sp_GetCurrentUnitnValueForRedeemptionDataTable
        dt = URServices.TransactionService.GetCurrentUnitsValueforRedemption(dtpValueDate.EditValue, sAccountcode, sFundCode, "N|A", txtOrderID.Text, sAgentcode)
        ' With no row returned, both available units and value count as 0, so any units to redeem
        ' exceed them.
        dCheckTotalUnit = If(dt.Rows.Count > 0, CDbl(dt(0).TotalUnits), 0)
        dCheckTotalValue = If(dt.Rows.Count > 0, CDbl(dt(0).TotalValues), 0)
        Dim sMsg As String = ""
        ' Full redemption only needs units to exist. Otherwise exceeding the available units is
        ' tested before the minimum balance. With 1000 available and a minimum of 100, redeeming
        ' 950 leaves 50 and breaches, while redeeming 1000 leaves 0 and passes.
        If chkFullRedeem.Checked Then
            If dCheckTotalUnit <= 0 Then sMsg = "No units available for full redemption."
        ElseIf dOrderUnit > dCheckTotalUnit Then
            sMsg = "Units to redeem " & FormatNumber(dOrderUnit, 4) & " exceed the units available " & FormatNumber(dCheckTotalUnit, 4) & "."
        ElseIf v_sCode = "MIN_UNIT_BAL" And dCheckTotalUnit - dOrderUnit > 0 And dCheckTotalUnit - dOrderUnit < dFundMinAccBalance Then
            sMsg = "Balance after redemption is below the fund's minimum balance " & FormatNumber(dFundMinAccBalance, 4) & "."
        End If
        ' ComplianceCheck has already rebuilt the list, so the message is appended to it and the
        ' flag is set for the grid row. With v_bAdd False only the check totals are refreshed.
        If sMsg <> "" And v_bAdd Then
            iBreachFlag = 1
            ListBreachDetails.Items.Add(sMsg)
        End If
    End Sub

    ''' <summary>Units and amount of the orders paid with a cheque (payment reference).</summary>
    Private Sub GetAmountByChequeNo(ByVal v_sChequeNo As String, ByRef r_dAcctBal As Double, ByRef r_dAmtTotal As Double)
        ' Both outputs are zeroed first, so a blank cheque number returns 0 and 0.
        r_dAcctBal = 0
        r_dAmtTotal = 0
        If v_sChequeNo.Trim = "" Then Exit Sub
        ' All funds, accounts and agents within ten years either side of the business date are
        ' fetched, then filtered in memory by reference.
        Dim dt As DataTable = URServices.TransactionService.GetUnitOrderforOrderScreen("ALL", "ALL", "ALL", g_dtBizDate.AddYears(-10), g_dtBizDate.AddYears(10))
        ' A single quote is doubled so it cannot end the filter string early; statuses X and C are
        ' left out of the sums.
        For Each dr As DataRow In dt.Select("SettleReconKey = '" & v_sChequeNo.Trim.Replace("'", "''") & "' AND Status NOT IN ('X', 'C')")
            ' Units add into r_dAcctBal and gross into r_dAmtTotal, which btnSearch shows as total
            ' units and total amount.
            r_dAcctBal += CDbl(dr("OrderUnits"))
            r_dAmtTotal += CDbl(dr("GrossProceed"))
        Next
    End Sub

    ''' <summary>
    ''' Copying to the enquiry cheque box lets Search total by the reference just keyed.
    ''' </summary>
    Private Sub txtChequeNo_EditValueChanged(sender As Object, e As EventArgs) Handles txtChequeNo.EditValueChanged
        ' The cheque number is the order's payment reference.
        txtEChequeNo.Text = txtChequeNo.Text
    End Sub

    ''' <summary>
    ''' gcOrderList_DoubleClick fills the ID and ResetEntry clears it, which switches Add off and
    ''' back on.
    ''' </summary>
    Private Sub txtOrderID_EditValueChanged(sender As Object, e As EventArgs) Handles txtOrderID.EditValueChanged
        ' A saved order is shown, not added again.
        btnAddToGrid.Enabled = (txtOrderID.Text = "")
    End Sub

#End Region

#Region " Buttons and grid "

    Private Sub btnAddToGrid_Click(sender As Object, e As EventArgs) Handles btnAddToGrid.Click
        Try
            ' All three codes are required; Or evaluates every test, which is harmless here
            ' because each is a plain comparison.
            If sFundCode = "" Or sAccountcode = "" Or sAgentcode = "" Then
                MessageBox.Show("Please select the fund, account and agent.", "Order", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' Either an amount or units is needed, except for full redemption, where both may be
            ' 0.
            If dGrossProceed = 0 And dOrderUnit = 0 And Not chkFullRedeem.Checked Then
                MessageBox.Show("Please enter the amount or the units of the order.", "Order", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' After a save or an enquiry the grid shows stored orders; keying starts a new list.
            If Not TypeOf DTOrder Is RS_TransactionService.dsTransaction.UnitOrderDataTable Then NewOrderTable()
            ' The row is built from the cached doubles and codes rather than from the editors, so
            ' it holds what the handlers last stored.
            Dim dr As DataRow = DTOrder.NewRow
            dr("qOrderID") = ""
            dr("TradeDate") = dtpTradeDate.EditValue
            dr("ValueDate") = dtpValueDate.EditValue
            ' Index 0 is stored as "UP" and anything else as "UR"; gcOrderList_DoubleClick maps
            ' "UR" back to index 1.
            dr("qTrnCode") = IIf(cmbTrnCode.SelectedIndex = 0, "UP", "UR")
            dr("qFundCode") = sFundCode
            dr("qAccountCode") = sAccountcode
            dr("AccountName") = sAccountName
            dr("OriAccCode") = sOriAccCode
            dr("qAgentCode") = sAgentcode
            dr("qPlanCode") = sPlanCode
            dr("qChargecode") = txtChargeCode.Text
            ' If(...) replaces only Nothing with "".
            dr("qCampaignCode") = If(cmbCampaignCode.EditValue, "")
            dr("ExpSettleDate") = dtpExpSettleDate.EditValue
            dr("ActSettleDate") = dtpActualSettle.EditValue
            dr("SettleMethod") = If(cmbSettleMethod.EditValue, "")
            dr("SettleFlag") = 0
            dr("BankAccountNo") = If(cmbBankAccNo.EditValue, "")
            dr("SettleReconKey") = txtChequeNo.Text
            dr("OrderUnits") = dOrderUnit
            dr("OrderPrice") = dOrderPrice
            dr("GrossProceed") = dGrossProceed
            dr("UPFrCharRate") = CalcValue(calcUpfChargeRate)
            dr("UPFrCharAmt") = dUpFrontAmount
            dr("GSTAmount") = dUpfrontGST
            ' The base commission rate is read back from its text, so "2.50%" is stored as 0.025.
            dr("BaseCommRate") = Val(txtBaseCommRate.Text.Replace("%", "")) / 100
            dr("BaseCommAmt") = dCommAmount
            dr("BankChargesAmt") = dBankCharges
            dr("CpgUpFrAmt") = dCpgUpFrontAmt
            dr("CpgCommAmt") = dCpgCommAmt
            dr("UpfrontRebate") = dUpfrontRebate
            dr("CommAdj") = dCommAdj
            dr("NetProceed") = CalcValue(calcNetProceed)
            dr("ThirdPartyRefId") = txtReferenceId.Text
            dr("EPFTransactionCode") = txtEPFTransactionCode.Text
            dr("ReleaseControl") = txtReleaseControl.Text
            dr("Remarks") = mmRemarks.Text
            dr("BreachFlag") = iBreachFlag
            ' The breach list is stored as one " | "-joined line built by GetBreachDescLine.
            dr("BreachDesc") = GetBreachDescLine()
            dr("FullRedemption") = chkFullRedeem.Checked
            ' New rows start at status "N", the same code the approval screen sends for its
            ' default selection.
            dr("Status") = "N"
            dr("LastKeyInBy") = CalteNia.SecurityManager.CurrentUser.qUserID
            DTOrder.Rows.Add(dr)

            ' Only the entry side is cleared; the row stays in the Added state in the grid until
            ' Save.
            ResetEntry()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' Only rows in the Added state count. A table loaded by LoadGrid has none, so after a
            ' refresh or an enquiry Save reports nothing to save.
            If DTOrder.GetChanges(DataRowState.Added) Is Nothing Then
                MessageBox.Show("There is no order to save.", "Order", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Dim sErrMsg As String = ""
            ' On success the grid is replaced by the business day's stored orders, so the saved
            ' rows are not sent again. On failure DTOrder keeps its rows, so the save can be
            ' retried.
            If URServices.TransactionService.SaveUnitOrder(DTOrder, sErrMsg) Then
                MessageBox.Show("Orders saved.", "Order", MessageBoxButtons.OK, MessageBoxIcon.Information)
                LoadGrid(g_dtBizDate, g_dtBizDate, "ALL", "ALL", "ALL")
            Else
                MessageBox.Show(sErrMsg, "Order", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>Shows the stored orders of a trade-date range in the grid (nothing pending is kept).</summary>
    Private Sub LoadGrid(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sFund As String, ByVal v_sAccount As String, ByVal v_sAgent As String)
        ' The range shown is recorded in the shared start and end fields.
        dtStartDate = v_dtStart
        dtEndDate = v_dtEnd
        ' Replacing DTOrder drops any unsaved rows; btnAddToGrid starts a fresh table whenever
        ' this one is not a UnitOrderDataTable.
        DTOrder = URServices.TransactionService.GetUnitOrderforOrderScreen(v_sFund, v_sAccount, v_sAgent, v_dtStart, v_dtEnd)
        gcOrderList.DataSource = DTOrder
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        ResetEntry()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            LoadGrid(g_dtBizDate, g_dtBizDate, "ALL", "ALL", "ALL")
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnEnquiry_Click(sender As Object, e As EventArgs) Handles btnEnquiry.Click
        Try
            ' A cleared enquiry filter is sent as "ALL".
            LoadGrid(dtpEStartDate.EditValue, dtpEEndDate.EditValue, If(cmbEFundCode.EditValue, "ALL"), If(cmbEAccountCode.EditValue, "ALL"), If(cmbEAgentCode.EditValue, "ALL"))
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnEReset_Click(sender As Object, e As EventArgs) Handles btnEReset.Click
        ' The filters go back to their defaults without reloading the grid.
        cmbEFundCode.EditValue = "ALL" : cmbEAccountCode.EditValue = "ALL" : cmbEAgentCode.EditValue = "ALL"
        dtpEStartDate.EditValue = g_dtBizDate
        dtpEEndDate.EditValue = g_dtBizDate
        txtEChequeNo.Text = ""
    End Sub

    Private Sub dtpEStartDate_EditValueChanged(sender As Object, e As EventArgs) Handles dtpEStartDate.EditValueChanged
        ' Moving the start past the end drags the end along with it, and the reverse happens
        ' below; the other handler then finds the dates in order and changes nothing.
        If dtpEEndDate.EditValue IsNot Nothing AndAlso dtpEStartDate.DateTime > dtpEEndDate.DateTime Then dtpEEndDate.EditValue = dtpEStartDate.EditValue
    End Sub

    Private Sub dtpEEndDate_EditValueChanged(sender As Object, e As EventArgs) Handles dtpEEndDate.EditValueChanged
        If dtpEStartDate.EditValue IsNot Nothing AndAlso dtpEEndDate.DateTime < dtpEStartDate.DateTime Then dtpEStartDate.EditValue = dtpEEndDate.EditValue
    End Sub

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        Try
            Dim dlg As New SaveFileDialog With {.Filter = "Excel Workbook (*.xlsx)|*.xlsx", .FileName = "OrderList.xlsx"}
            If dlg.ShowDialog = DialogResult.OK Then gcOrderList.ExportToXlsx(dlg.FileName)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>The delete button of a row takes back an order not saved yet.</summary>
    Private Sub RPBtnDelete_Click(sender As Object, e As EventArgs) Handles RPBtnDelete.ButtonClick
        Dim dr As DataRow = gvOrderList.GetFocusedDataRow
        If dr Is Nothing Then Exit Sub
        ' Only unsaved rows may go. Delete on an Added row removes it from the table outright, so
        ' Save never sees it.
        If dr.RowState <> DataRowState.Added Then
            MessageBox.Show("A saved order can not be deleted here.", "Order", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        dr.Delete()
    End Sub

    ''' <summary>A double-click shows the order in the entry side.</summary>
    Private Sub gcOrderList_DoubleClick(sender As Object, e As EventArgs) Handles gcOrderList.DoubleClick
        Dim dr As DataRow = gvOrderList.GetFocusedDataRow
        ' Unsaved rows are skipped because they have no ID yet and are still editable in the grid.
        If dr Is Nothing OrElse dr.RowState = DataRowState.Added Then Exit Sub
        ' With bCalc off, loading the stored values fetches no charges and derives no units or
        ' gross, so the stored net stays as saved. Campaign, plan and charges are not loaded.
        bCalc = False
        cmbFundCode.EditValue = dr("qFundCode") : sFundCode = dr("qFundCode").ToString
        cmbAccountCode.EditValue = dr("qAccountCode") : sAccountcode = dr("qAccountCode").ToString
        cmbAgentCode.EditValue = dr("qAgentCode") : sAgentcode = dr("qAgentCode").ToString
        ' "UR" maps to the sell index 1 and any other code to buy.
        cmbTrnCode.SelectedIndex = IIf(dr("qTrnCode").ToString = "UR", 1, 0)
        dtpTradeDate.EditValue = dr("TradeDate") : dtpValueDate.EditValue = dr("ValueDate")
        calcOrderPrice.EditValue = dr("OrderPrice") : calcOrderUnits.EditValue = dr("OrderUnits") : calcGrossProceed.EditValue = dr("GrossProceed")
        calcNetProceed.EditValue = dr("NetProceed")
        txtChequeNo.Text = dr("SettleReconKey").ToString
        mmRemarks.Text = dr("Remarks").ToString
        ' Setting the ID disables Add through txtOrderID_EditValueChanged.
        txtOrderID.Text = dr("qOrderID").ToString
        bCalc = True
    End Sub

    ''' <summary>Rejected and cancelled orders are greyed, orders with a breach are tinted.</summary>
    Private Sub gvOrderList_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gvOrderList.RowStyle
        ' Negative handles are not data rows, such as group rows, and get no styling.
        If e.RowHandle < 0 Then Exit Sub
        Dim sStatus As String = If(gvOrderList.GetRowCellValue(e.RowHandle, "Status"), "").ToString
        ' Status X or C takes precedence, so such a row is greyed even when it also has a breach.
        If sStatus = "X" Or sStatus = "C" Then
            e.Appearance.ForeColor = Color.Gray
        ElseIf Val(If(gvOrderList.GetRowCellValue(e.RowHandle, "BreachFlag"), 0).ToString) <> 0 Then
            e.Appearance.BackColor = Color.MistyRose
        End If
    End Sub

#End Region

End Class
