Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

''' <summary>
''' Loading, saving and listing of the switch pads: a saved switch waits for approval (status N on
''' both sides) until the switching process takes it.
''' </summary>
Partial Public Class UcHomeFundSwitch

    Public Sub New()
        InitializeComponent()
        Try
            ' Copied before ResetEntry, which sets every date editor from this value.
            dtBizDate = g_dtBizDate
            ' The lookups are filled before ResetEntry clears their selections. Both fund lists
            ' come from the same source.
            QuickCMBLoad("ACCOUNTSDF", CmbAccCode, "")
            QuickCMBLoad("AGENTSDF", CmbAgentCode, "")
            QuickCMBLoad("FUNDSDF", cmbFundFrom, "")
            QuickCMBLoad("FUNDSDF", CmbFundTo, "")
            ' Index 0 makes LoadGrid list pads of every status.
            ComboBoxEditSelection.SelectedIndex = 0
            ResetEntry()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>The switch pads of the accounting date, of the status chosen above the grid.</summary>
    Private Sub LoadGrid()
        ' Index 0, or -1 when nothing is chosen, lists every status. The "%%" arguments leave the
        ' other three filters open. Any other choice filters on the first letter of the item text,
        ' so an item reading "N - Pending" filters on "N".
        If ComboBoxEditSelection.SelectedIndex <= 0 Then
            DTFundSwitch = URServices.TransactionService.GetSwitchpadview("%%", "%%", "%%", dtpAccDate.DateTime)
        Else
            DTFundSwitch = URServices.TransactionService.GetSwitchpadviewwithStatus("%%", "%%", "%%", dtpAccDate.DateTime, ComboBoxEditSelection.Text.Substring(0, 1))
        End If
        ' The table is kept in DTFundSwitch as well as bound to the grid.
        GridControlFundSwitch.DataSource = DTFundSwitch
    End Sub

    Private Sub ComboBoxEditSelection_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEditSelection.SelectedIndexChanged
        Try
            ' With no accounting date set, the grid is not reloaded.
            If dtpAccDate.EditValue IsNot Nothing Then LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>Clears the entry for the next switch; all dates start at the business date.</summary>
    Private Sub ResetEntry()
        ' An empty ID marks the entry as a new pad for BtnSave_Click.
        LblSwitchID.Text = ""
        ' Clearing the codes goes through CmbAgentCode_EditValueChanged. With empty codes, it
        ' hides the availability labels and disables and zeroes the From editors.
        CmbAccCode.EditValue = Nothing : CmbAgentCode.EditValue = Nothing : cmbFundFrom.EditValue = Nothing : CmbFundTo.EditValue = Nothing
        dtpAccDate.DateTime = dtBizDate : dtpValueDate.DateTime = dtBizDate : dtpSettleDate.DateTime = dtBizDate
        dtpAccDateTo.DateTime = dtBizDate : dtpValueDateTo.DateTime = dtBizDate : dtpSettleDateTo.DateTime = dtBizDate
        ceSwitchAll.Checked = False
        CalcEditUnitFrom.Value = 0 : CalcEditValueFrom.Value = 0 : CalcEditUnitTo.Value = 0
        CalcEditSwitchFee.Value = 0 : CalcEditSwitchFeeGST.Value = 0 : CalcEditUpFrontChrg.Value = 0
        cmbTransMode.SelectedIndex = 0
        ' Clears the last compliance result, so it cannot be saved with the next pad.
        iBreachFlag = 0 : sBreachDesc = ""
        ListBreachDetails.Items.Clear()
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Try
            ResetEntry()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' Or does not short-circuit. All four codes are required.
            If CmbAccCode.Text = "" Or CmbAgentCode.Text = "" Or cmbFundFrom.Text = "" Or CmbFundTo.Text = "" Then
                MessageBox.Show("Please select the account, the agent and the funds to switch from and to.", "Fund Switch", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' With switch-all ticked, zero units and value are accepted, because switch-all saves
            ' 0 units.
            If Not ceSwitchAll.Checked And CalcEditUnitFrom.Value = 0 And CalcEditValueFrom.Value = 0 Then
                MessageBox.Show("Please enter the units or the value to switch.", "Fund Switch", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' Refreshes iBreachFlag and sBreachDesc from the current entry before they are written
            ' to the row. With switch-all ticked, it only resets the flag to 0.
            ComplianceCheck()

            Dim dt As New RS_TransactionService.dsTransaction.SwitchPadWrkDataTable
            ' A new pad starts as a detached row of an empty table.
            Dim dr As DataRow = dt.NewRow
            If LblSwitchID.Text <> "" Then
                ' A pad reopened from the grid is saved again under its ID while it waits for approval.
                dt = URServices.TransactionService.GetSwitchpadbySwitchID(LblSwitchID.Text)
                ' The row is replaced by the stored one, so the update changes the existing record
                ' instead of adding another.
                dr = dt.Rows(0)
                ' Only a pending pad can be edited. A stored status of "Y" is refused here.
                If dr("status").ToString <> "N" Then
                    MessageBox.Show("Switch " & LblSwitchID.Text & " is no longer pending and cannot be changed.", "Fund Switch", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            End If
            dr("qSwitchID") = LblSwitchID.Text
            dr("qAccountCode") = CmbAccCode.Text
            dr("qAgentCode") = CmbAgentCode.Text
            dr("AccDate") = dtpAccDate.DateTime
            dr("ValueDate") = dtpValueDate.DateTime
            dr("SettleDate") = dtpSettleDate.DateTime
            dr("qFundFrom") = cmbFundFrom.Text
            dr("UnitFrom") = CalcEditUnitFrom.Value
            dr("ValueFrom") = CalcEditValueFrom.Value
            dr("AccDateTo") = dtpAccDateTo.DateTime
            dr("ValueDateTo") = dtpValueDateTo.DateTime
            dr("SettleDateTo") = dtpSettleDateTo.DateTime
            dr("qFundTo") = CmbFundTo.Text
            dr("UnitTo") = CalcEditUnitTo.Value
            dr("UPFrCharAmt") = CalcEditUpFrontChrg.Value
            dr("SwitchFee") = CalcEditSwitchFee.Value
            dr("SwitchFeeGST") = CalcEditSwitchFeeGST.Value
            ' Both sides are set back to N on every save, so an edited pad waits for approval
            ' again.
            dr("status") = "N"
            dr("statusTo") = "N"
            dr("FullSwitch") = ceSwitchAll.Checked
            dr("TransMode") = cmbTransMode.Text
            dr("BreachFlag") = iBreachFlag
            ' The description is stored only with a breach. A flag of 0 stores "".
            dr("BreachDesc") = If(iBreachFlag = 1, sBreachDesc, "")
            dr("LastKeyInBy") = SecurityManager.CurrentUser.qUserID
            dr("LastKeyInDate") = Now
            ' Only the new row is detached. A fetched row already belongs to dt, and adding it
            ' again would throw.
            If dr.RowState = DataRowState.Detached Then dt.Rows.Add(dr)
            URServices.TransactionService.UpdateSwitchPadwrk(dt)
            MessageBox.Show("Fund switch saved.", "Fund Switch", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The grid is reloaded after ResetEntry, so it lists the business date that ResetEntry
            ' puts back into dtpAccDate.
            ResetEntry()
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Loads the pad double-clicked into the entry. Its ID is set first, so the units available
    ''' leave out what this pad already takes.
    ''' </summary>
    Private Sub GridViewFundSwitch_DoubleClick(sender As Object, e As EventArgs) Handles GridViewFundSwitch.DoubleClick
        Try
            ' A negative handle is not a data row, so nothing is loaded.
            If GridViewFundSwitch.FocusedRowHandle < 0 Then Exit Sub
            Dim dt As RS_TransactionService.dsTransaction.SwitchPadWrkDataTable = URServices.TransactionService.GetSwitchpadbySwitchID(GridViewFundSwitch.GetRowCellValue(GridViewFundSwitch.FocusedRowHandle, "qSwitchID"))
            If dt.Rows.Count = 0 Then Exit Sub
            Dim dr As DataRow = dt.Rows(0)
            LblSwitchID.Text = dr("qSwitchID")
            ' The value dates are set before the codes. When the combined code handler runs, it
            ' then has dates for settlement and availability.
            dtpValueDate.EditValue = dr("ValueDate") : dtpValueDateTo.EditValue = dr("ValueDateTo")
            CmbAccCode.EditValue = dr("qAccountCode") : CmbAgentCode.EditValue = dr("qAgentCode")
            cmbFundFrom.EditValue = dr("qFundFrom") : CmbFundTo.EditValue = dr("qFundTo")
            ' The stored settlement dates come after the codes, so they replace the dates the code
            ' handler just recalculated.
            dtpSettleDate.EditValue = dr("SettleDate") : dtpSettleDateTo.EditValue = dr("SettleDateTo")
            dtpAccDateTo.EditValue = dr("AccDateTo")
            ' Ticking switch-all zeroes and disables UnitFrom. The stored units on the next line
            ' replace that zero.
            ceSwitchAll.Checked = CBool(dr("FullSwitch"))
            ' UnitFrom's own handler rounds the stored units to the From fund's UnitRounding
            ' places.
            CalcEditUnitFrom.EditValue = dr("UnitFrom") : CalcEditValueFrom.EditValue = dr("ValueFrom") : CalcEditUnitTo.EditValue = dr("UnitTo")
            CalcEditUpFrontChrg.EditValue = dr("UPFrCharAmt")
            ' Setting the fee runs CalcGSTFee. The stored GST, assigned after it, replaces the
            ' recalculated amount.
            CalcEditSwitchFee.EditValue = dr("SwitchFee") : CalcEditSwitchFeeGST.EditValue = dr("SwitchFeeGST")
            cmbTransMode.Text = dr("TransMode").ToString
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
