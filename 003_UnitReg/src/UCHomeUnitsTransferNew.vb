Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Imports CalteNia.RS_TransactionService.dsTransaction

''' <summary>
''' Units Transfer: keys a transfer of units of a fund from one account to another into the
''' transfer pad (status N until batched/approved, then the Transferring Process books it); the
''' grid lists the pads of the accounting date, a double-click loads one for editing.
''' </summary>
Public Class UCHomeUnitsTransferNew

    ''' <summary>
    ''' Units the source account holds, as set by LoadAvailableUnits; it is 0 whenever the fund,
    ''' account, agent or date is missing. BtnSave and the full-transfer box both read it.
    ''' </summary>
    Private TotalUnit As Double

    Public Sub New()
        Try
            InitializeComponent()

            ' The five lookups share one handler that reloads the list whenever the drop-down
            ' arrow is pressed.
            For Each cmb As DevExpress.XtraEditors.LookUpEdit In {cmbFundCode, CmbAccountFrom, CmbAgentFrom, CmbAccountTo, CmbAgentTo}
                AddHandler cmb.ButtonPressed, AddressOf CmbControl_ButtonPressed
            Next

            Initialise()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub Initialise()
        Try
            ' Each list is reloaded and cleared. Clearing fires LoadAvailableUnits, which sets
            ' TotalUnit to 0 and blanks the label.
            For Each cmb As DevExpress.XtraEditors.LookUpEdit In {cmbFundCode, CmbAccountFrom, CmbAgentFrom, CmbAccountTo, CmbAgentTo}
                LoadCmb(cmb, "")
                cmb.EditValue = Nothing
            Next
            ' "NEW" makes BtnSave draw a fresh transfer ID instead of editing an existing pad.
            LblTranID.Text = "NEW"
            ' Setting the accounting date fires dtpAccDate_EditValueChanged, which reloads the
            ' grid and the available units.
            dtpAccDate.EditValue = g_dtBizDate
            dtpValueDate.EditValue = g_dtBizDate
            CalcEditUnits.Value = 0
            CalcEditTransferFee.Value = 0
            CalcEditTransferFeeGST.Value = 0
            ceFullTransfer.Checked = False
            ceExcludeCost.Checked = False
            LblAvailableUnit.Text = ""
            TotalUnit = 0
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Public Sub LoadCmb(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            ' Names are matched with case, and no "ALL" row is added, because a transfer needs
            ' real codes.
            Select Case v_ObjCmb.Name
                Case "cmbFundCode" : QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey)
                Case "CmbAgentFrom", "CmbAgentTo" : QuickCMBLoad("AGENTSDF", v_ObjCmb, v_sKey)
                Case "CmbAccountFrom", "CmbAccountTo" : QuickCMBLoad("ACCOUNTSDF", v_ObjCmb, v_sKey)
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
                LoadCmb(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub UCHomeUnitsTransferNew_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadGrid()
    End Sub

    ''' <summary>The transfer pads of the accounting date, any status.</summary>
    Private Sub LoadGrid()
        Try
            If dtpAccDate.EditValue Is Nothing Then Exit Sub
            ' "ALL" for fund, account and agent and "%%" for status together list every pad of the
            ' date.
            GridControlTransfer.DataSource = URServices.TransactionService.GetTransferPadByFundAccountAgentAccDateStatus("ALL", "ALL", "ALL", dtpAccDate.EditValue, "%%")
            GridViewTransfer.BestFitColumns()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' The grid and the available units both depend on the accounting date, so both are refreshed.
    ''' </summary>
    Private Sub dtpAccDate_EditValueChanged(sender As Object, e As EventArgs) Handles dtpAccDate.EditValueChanged
        LoadGrid()
        LoadAvailableUnits()
    End Sub

    ''' <summary>The units the account from still holds in the fund (less its pending redemptions).</summary>
    Private Sub LoadAvailableUnits() Handles cmbFundCode.EditValueChanged, CmbAccountFrom.EditValueChanged, CmbAgentFrom.EditValueChanged
        Try
            ' Starting from 0 means incomplete input, or a lookup that returns no rows, leaves
            ' nothing available, and BtnSave then rejects a partial transfer.
            TotalUnit = 0
            If cmbFundCode.Text = "" Or CmbAccountFrom.Text = "" Or CmbAgentFrom.Text = "" Or dtpAccDate.EditValue Is Nothing Then
                LblAvailableUnit.Text = ""
                Exit Sub
            End If
            ' Passes the accounting date, the source account, fund and agent, the statuses "N|A"
            ' and the pad ID in LblTranID ("NEW" for a new pad); only the first row's TotalUnits
            ' is used.
            Dim dtUnits As sp_GetCurrentUnitnValueForRedeemptionDataTable = URServices.TransactionService.GetCurrentUnitsValueforRedemption(dtpAccDate.EditValue, CmbAccountFrom.Text, cmbFundCode.Text, "N|A", LblTranID.Text, CmbAgentFrom.Text)
            If dtUnits.Rows.Count > 0 Then TotalUnit = dtUnits(0).TotalUnits
            ' Shown to four decimals, so 1234.5 units reads as 1,234.5000.
            LblAvailableUnit.Text = If(TotalUnit = 0, "No Units Available.", "Total Units Available: " & FormatNumber(TotalUnit, 4))
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub ceFullTransfer_CheckedChanged(sender As Object, e As EventArgs) Handles ceFullTransfer.CheckedChanged
        ' A full transfer moves whatever is held when it is processed.
        If ceFullTransfer.Checked Then CalcEditUnits.Value = TotalUnit
        ' Unticking unlocks the units box but keeps the value it was given.
        CalcEditUnits.Enabled = Not ceFullTransfer.Checked
    End Sub

    Private Sub CalcEditTransferFee_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEditTransferFee.EditValueChanged
        Try
            If dtpValueDate.EditValue Is Nothing Then Exit Sub
            ' GST is the fee times the USF rate, rounded to 2 places, plus the fixed USF amount,
            ' rounded to 2 places, both at the value date and rounded half away from zero. A fee
            ' of 10.05 at a rate of 0.06 gives 0.603, which rounds to 0.60. Only a change of fee
            ' recomputes it.
            CalcEditTransferFeeGST.EditValue = Math.Round(CalcEditTransferFee.Value * URServices.UtilitiesService.g_dGSTRate("USF", CDate(dtpValueDate.EditValue)), 2, MidpointRounding.AwayFromZero) + Math.Round(URServices.UtilitiesService.g_dGSTFixAmt("USF", CDate(dtpValueDate.EditValue)), 2, MidpointRounding.AwayFromZero)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            If cmbFundCode.Text = "" Or CmbAccountFrom.Text = "" Or CmbAgentFrom.Text = "" Or CmbAccountTo.Text = "" Or CmbAgentTo.Text = "" Or dtpAccDate.EditValue Is Nothing Or dtpValueDate.EditValue Is Nothing Then
                MessageBox.Show("Please select the fund, the accounts and agents, and the dates.", "Units Transfer", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' The check compares account codes only, so the same account with a different agent is
            ' still rejected.
            If CmbAccountFrom.Text = CmbAccountTo.Text Then
                MessageBox.Show("Account From and Account To must differ.", "Units Transfer", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' A full transfer skips this bound. Otherwise the units must satisfy 0 < units <=
            ' TotalUnit: with 500 available, 500 passes, while 0 and 500.0001 fail.
            If Not ceFullTransfer.Checked And (CalcEditUnits.Value <= 0 Or CalcEditUnits.Value > TotalUnit) Then
                MessageBox.Show("Units to transfer must be more than 0 and not more than the units available.", "Units Transfer", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' A check of kind "TO" on the source account with amount 0 and the units. A BreachFlag
            ' of 1 lets the user override, and the "|"-separated descriptions are shown one per
            ' line.
            Dim dtCheck As spComplianceCheckDataTable = URServices.TransactionService.ComplianceCheck(cmbFundCode.Text, CmbAccountFrom.Text, CmbAgentFrom.Text, "TO", CDate(dtpValueDate.EditValue), 0, CalcEditUnits.Value)
            If dtCheck.Rows.Count > 0 AndAlso CInt(dtCheck(0).BreachFlag) = 1 Then
                If MessageBox.Show("Compliance breach:" & vbCrLf & Replace(dtCheck(0).BreachDesc, "|", vbCrLf) & vbCrLf & "Save anyway?", "Units Transfer", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then Exit Sub
            End If

            Dim sTranID As String = LblTranID.Text
            ' A new ID is drawn from the "TRF"/"TR" running number only once every check and the
            ' compliance prompt have passed.
            If sTranID = "NEW" Then sTranID = URServices.UtilitiesService.FendarenRunningNo("TRF", "TR")
            Dim dtPad As TransferPadDataTable = URServices.TransactionService.GetTransferPadByTranID(sTranID)
            Dim dr As DataRow
            ' No stored row means a new pad, which starts as "N"; an existing pad may be changed
            ' only while it is still "N".
            If dtPad.Rows.Count = 0 Then
                dr = dtPad.NewRow
                dr("qTranID") = sTranID
                dr("status") = "N"
            Else
                dr = dtPad.Rows(0)
                If dr("status").ToString <> "N" Then
                    MessageBox.Show("Transfer " & sTranID & " is no longer pending and cannot be changed.", "Units Transfer", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            End If
            dr("qFundCode") = cmbFundCode.Text
            dr("AccountFrom") = CmbAccountFrom.Text
            dr("AgentFrom") = CmbAgentFrom.Text
            dr("AccountTo") = CmbAccountTo.Text
            dr("AgentTo") = CmbAgentTo.Text
            dr("AccDate") = dtpAccDate.EditValue
            dr("ValueDate") = dtpValueDate.EditValue
            dr("Units") = CalcEditUnits.Value
            dr("TransferFee") = CalcEditTransferFee.Value
            dr("TransferFeeGST") = CalcEditTransferFeeGST.Value
            dr("FullTransfer") = ceFullTransfer.Checked
            dr("ExcludeCost") = ceExcludeCost.Checked
            dr("LastKeyInBy") = SecurityManager.CurrentUser.qUserID
            dr("LastKeyInDate") = URServices.UtilitiesService.G_dtSysNow
            ' A row made by NewRow is detached until it is added; an existing row is already in
            ' dtPad and is saved as modified.
            If dr.RowState = DataRowState.Detached Then dtPad.Rows.Add(dr)
            URServices.TransactionService.UpdateTransferPad(dtPad)
            MessageBox.Show("Transfer " & sTranID & " saved.", "Units Transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Clears the editors back to a new pad; LoadGrid then shows the pad just saved.
            Initialise()
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Initialise()
    End Sub

    ''' <summary>Loads the pad double-clicked into the editors.</summary>
    Private Sub GridViewTransfer_DoubleClick(sender As Object, e As EventArgs) Handles GridViewTransfer.DoubleClick
        Try
            ' A negative handle means no data row is focused.
            If GridViewTransfer.FocusedRowHandle < 0 Then Exit Sub
            ' Reads the pad from the server again rather than from the grid row, so the values
            ' edited are the stored ones.
            Dim dtPad As TransferPadDataTable = URServices.TransactionService.GetTransferPadByTranID(GridViewTransfer.GetRowCellValue(GridViewTransfer.FocusedRowHandle, "qTranID"))
            If dtPad.Rows.Count = 0 Then Exit Sub
            Dim dr As DataRow = dtPad.Rows(0)
            ' Set first, so the LoadAvailableUnits calls fired by the fund, account and agent
            ' changes below pass this pad's ID.
            LblTranID.Text = dr("qTranID")
            cmbFundCode.EditValue = dr("qFundCode")
            CmbAccountFrom.EditValue = dr("AccountFrom")
            CmbAgentFrom.EditValue = dr("AgentFrom")
            CmbAccountTo.EditValue = dr("AccountTo")
            CmbAgentTo.EditValue = dr("AgentTo")
            dtpAccDate.EditValue = dr("AccDate")
            dtpValueDate.EditValue = dr("ValueDate")
            ' Ticking fires ceFullTransfer_CheckedChanged, which copies TotalUnit into the units
            ' box; the units line below runs afterwards, so the stored units win.
            ceFullTransfer.Checked = CBool(dr("FullTransfer"))
            ceExcludeCost.Checked = CBool(dr("ExcludeCost"))
            CalcEditUnits.EditValue = dr("Units")
            CalcEditTransferFee.EditValue = dr("TransferFee")
            CalcEditTransferFeeGST.EditValue = dr("TransferFeeGST")
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>Cancels (status C) the pending pad of the focused row.</summary>
    Private Sub btnCancelPad_Click(sender As Object, e As EventArgs) Handles btnCancelPad.Click
        Try
            ' The status is checked again on the server's copy, so a pad batched since the grid
            ' loaded cannot be cancelled.
            If GridViewTransfer.FocusedRowHandle < 0 Then Exit Sub
            Dim sTranID As String = GridViewTransfer.GetRowCellValue(GridViewTransfer.FocusedRowHandle, "qTranID")
            Dim dtPad As TransferPadDataTable = URServices.TransactionService.GetTransferPadByTranID(sTranID)
            If dtPad.Rows.Count = 0 OrElse dtPad.Rows(0)("status").ToString <> "N" Then
                MessageBox.Show("Only a pending transfer can be cancelled.", "Units Transfer", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If MessageBox.Show("Cancel transfer " & sTranID & "?", "Units Transfer", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
            ' The same fetched table is saved with only its status changed to "C".
            dtPad.Rows(0)("status") = "C"
            URServices.TransactionService.UpdateTransferPad(dtPad)
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
