' Works out and shows the charges for a unit order. CalcCharges asks the general service for
' upfront, campaign, commission and GST figures and stores them in form-level fields, then calls
' CalcOthers to copy those fields into the calculator editors and derive net proceed and effective
' rates. ComplianceCheck fills iBreachFlag and sBreachDesc, which PopulateBreachDesc shows as list
' items and GetBreachDescLine joins back into one line. The rest selects an editor's text when it
' is entered and colours the editor that drives the calculation.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Partial Public Class UcHomeOrderScreen
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region " Event Procedure "

    ''' <summary>
    ''' The cheque-number lookup fills the two locals, and the results are shown with the account
    ''' balance going into the units editor and the amount total into the amount editor.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            Dim dAcctBal, dAmtTotal As Double

            GetAmountByChequeNo(txtEChequeNo.Text, dAcctBal, dAmtTotal)

            calcETotalAmount.Value = CDec(dAmtTotal)
            calcETotalUnits.Value = CDec(dAcctBal)

        Catch ex As Exception
            ' HandleException returns True when the named policy asks for a rethrow, and the bare
            ' Throw keeps the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' v_bOvr is only passed on to the charge service. Nothing happens unless fund, agent, account
    ''' and campaign are all non-empty and bCalc is set.
    ''' </summary>
    Private Sub CalcCharges(Optional ByVal v_bOvr As Boolean = False)
        Try

            If sFundCode <> "" And sAgentcode <> "" And sAccountcode <> "" And cmbCampaignCode.EditValue <> "" And bCalc Then
                'temporary disable when user call from GetAcctInfo function
                reCalOnOff = False

                Dim dt As New DataTable

                ' The gross proceed is always sent as a positive number, and the upfront rate now
                ' on screen is sent along with it.
                dt = URServices.GeneralService.GetUnitOrderChargesDetails(sFundCode, sAgentcode, Math.Abs(dGrossProceed), sPlanCode,
                                                                          cmbCampaignCode.EditValue, sAccountcode, IIf(cmbTrnCode.SelectedIndex = 0, "B", "S"), CDbl(calcUpfChargeRate.Value), v_bOvr, dtpValueDate.EditValue)

                ' Index 0 (sent as "B") takes every returned column. Any other index keeps only
                ' the upfront amount, GST and rate and sets the campaign and commission figures to
                ' zero.
                If cmbTrnCode.SelectedIndex = 0 Then

                    If dt.Rows.Count = 1 Then

                        ' A non-empty ErrMsg only raises a warning, and the amounts in the row are
                        ' still read and used.
                        If dt.Rows(0).Item("ErrMsg") <> "" Then
                            MessageBox.Show(dt.Rows(0).Item("ErrMsg"), "Commission Chart Not Found!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If

                        dUpFrontAmount = CDbl(dt.Rows(0).Item("UpFrontAmount"))
                        dCpgUpFrontAmt = CDbl(dt.Rows(0).Item("CpgUpFrontAmt"))
                        dUpfrontGST = CDbl(dt.Rows(0).Item("UpfrontGST"))
                        dCommGST = CDbl(dt.Rows(0).Item("CommGST"))
                        calcUpfChargeRate.Value = CDec(dt.Rows(0).Item("UpfrontRate"))
                        txtCpgUpFrontRate.Text = Format(dt.Rows(0).Item("CpgUpfrontRate"), "0.00%")

                        dCommAmount = CDbl(dt.Rows(0).Item("CommAmount"))
                        dCpgCommAmt = CDbl(dt.Rows(0).Item("CpgCommAmt"))


                        txtBaseCommRate.Text = Format(dt.Rows(0).Item("CommRate"), "0.00%")
                        txtCpgCommRate.Text = Format(dt.Rows(0).Item("CpgCommRate"), "0.00%")

                        ' A charge code of "0" is shown as N/A.
                        If dt.Rows(0).Item("ChargeCode") = "0" Then
                            txtChargeCode.Text = "N/A"
                        Else
                            txtChargeCode.Text = dt.Rows(0).Item("ChargeCode")
                        End If

                    Else
                        ' Any row count other than exactly one counts as a failure. The catch
                        ' below turns reCalOnOff back on before the policy decides whether to
                        ' rethrow.
                        Throw New Exception("Fail to retrieve charges amount!")
                    End If
                Else

                    If dt.Rows.Count = 1 Then

                        If dt.Rows(0).Item("ErrMsg") <> "" Then
                            MessageBox.Show(dt.Rows(0).Item("ErrMsg"), "Commission Chart Not Found!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If

                        dUpFrontAmount = CDbl(dt.Rows(0).Item("UpFrontAmount"))
                        dUpfrontGST = CDbl(dt.Rows(0).Item("UpfrontGST"))
                        dCpgUpFrontAmt = 0

                        calcUpfChargeRate.Value = dt.Rows(0).Item("UpfrontRate")
                        txtCpgUpFrontRate.Text = Format(0, "0.00%")
                        dCommAmount = 0
                        dCpgCommAmt = 0
                        dCommGST = 0

                        txtBaseCommRate.Text = Format(0, "0.00%")
                        txtCpgCommRate.Text = Format(0, "0.00%")
                        txtChargeCode.Text = "N/A"

                    Else
                        Throw New Exception("Fail to retrieve charges amount!")
                    End If

                End If


                ' CalcOthers must run after the fields above are set, because it only reads them
                ' and shows them.
                CalcOthers()

                'enable recalculate charges after get charges done
                reCalOnOff = True

            End If


        Catch ex As Exception
            ' This keeps recalculation from staying switched off after a failed lookup.
            reCalOnOff = True
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub CalcOthers()
        Try

            ' This runs first because the effective-rate branch below depends on iUpfrCalMethod.
            GetUpFrCalMethod()

            calcBaseCommAmt.Value = CDec(dCommAmount)
            calcCpgCommAmt.Value = CDec(dCpgCommAmt)
            calcUpfChargeAmt.Value = CDec(dUpFrontAmount)
            calcCpgUpfrontAmt.Value = CDec(dCpgUpFrontAmt)
            CalcUpfrontGSTAmt.Value = CDec(dUpfrontGST)
            CalcGSTCommAmt.Value = CDec(dCommGST)

            If cmbTrnCode.SelectedIndex = 0 Then
                ' For index 0 the charges are subtracted, and for other indexes they are added.
                ' For example, gross 10000, upfront 500, bank 10 and GST 30 give 9460 for index 0
                ' and 10540 otherwise.
                calcNetProceed.Value = CDec(dGrossProceed - dUpFrontAmount - dCpgUpFrontAmt - dUpfrontRebate - dBankCharges - dUpfrontGST)
            Else
                calcNetProceed.Value = CDec(dGrossProceed + dUpFrontAmount + dCpgUpFrontAmt + dUpfrontRebate + dBankCharges + dUpfrontGST)
            End If

            calcTotUpfCharge.Value = CDec(dUpFrontAmount + dCpgUpFrontAmt + dUpfrontRebate)
            calcTotCommAmt.Value = CDec(dCommAmount + dCpgCommAmt + dCommAdj)

            If iUpfrCalMethod = 0 Then
                ' Rate on gross: 500 of upfront charges on 10000 gives 0.05, shown as "5.00%".
                ' Rounding to four decimals keeps hundredths of a percent.
                txtActualUpfRate.Text = Format(IIf(dGrossProceed = 0, 0, Math.Abs(Math.Round(((dUpFrontAmount + dCpgUpFrontAmt + dUpfrontRebate) / dGrossProceed), 4, MidpointRounding.AwayFromZero))), "0.00%")
            Else
                ' Rate on net: 10000 / (10000 - 500) - 1 = 0.052631..., which rounds to 0.0526 and
                ' shows as "5.26%". IIf evaluates both branches, but a zero Double divisor gives
                ' infinity rather than an error, and the condition still picks 0.
                txtActualUpfRate.Text = Format(IIf(dGrossProceed - (dUpFrontAmount + dCpgUpFrontAmt + dUpfrontRebate) = 0, 0, Math.Round(((dGrossProceed / (dGrossProceed - (dUpFrontAmount + dCpgUpFrontAmt + dUpfrontRebate)))) - 1, 4, MidpointRounding.AwayFromZero)), "0.00%")
            End If

            ' The commission adjustment is included, so the rate shows total commission over
            ' gross.
            txtActualCommRate.Text = Format(IIf(dGrossProceed = 0, 0, Math.Abs((Math.Round(((dCommAmount + dCpgCommAmt + dCommAdj) / dGrossProceed), 4, MidpointRounding.AwayFromZero)))), "0.00%")

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub cmbCampaignCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCampaignCode.LostFocus
        Try
            CalcCharges()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' GST is the total upfront charge times the rate for the value date, rounded to cents, plus
    ''' the fixed amount rounded to cents. Index 0 uses the "UPF" key and other indexes use "USF".
    ''' With a rate of 0.06 and no fixed amount, 500 gives 30.00.
    ''' </summary>
    Private Sub CalcUpfrontGST()
        If cmbTrnCode.SelectedIndex = 0 Then
            dUpfrontGST = Math.Round((dUpFrontAmount + dCpgUpFrontAmt + dUpfrontRebate) * URServices.UtilitiesService.g_dGSTRate("UPF", dtpValueDate.EditValue), 2, MidpointRounding.AwayFromZero) + Math.Round(URServices.UtilitiesService.g_dGSTFixAmt("UPF", dtpValueDate.EditValue), 2, MidpointRounding.AwayFromZero)
        Else
            dUpfrontGST = Math.Round((dUpFrontAmount + dCpgUpFrontAmt + dUpfrontRebate) * URServices.UtilitiesService.g_dGSTRate("USF", dtpValueDate.EditValue), 2, MidpointRounding.AwayFromZero) + Math.Round(URServices.UtilitiesService.g_dGSTFixAmt("USF", dtpValueDate.EditValue), 2, MidpointRounding.AwayFromZero)
        End If
    End Sub

    Private Sub CalcCommGST()
        ' The same formula as upfront GST, applied to commission plus adjustment with the "COMM"
        ' key.
        dCommGST = Math.Round((dCommAmount + dCpgCommAmt + dCommAdj) * URServices.UtilitiesService.g_dGSTRate("COMM", dtpValueDate.EditValue), 2, MidpointRounding.AwayFromZero) + Math.Round(URServices.UtilitiesService.g_dGSTFixAmt("COMM", dtpValueDate.EditValue), 2, MidpointRounding.AwayFromZero)
    End Sub

    Private Sub ComplianceCheck()
        Dim dtBreach As CalteNia.RS_TransactionService.dsTransaction.spComplianceCheckDataTable

        ' The service check is skipped for a full redemption or while bCalc is off.
        If bCalc And sFundCode <> "" And sAccountcode <> "" And sAgentcode <> "" And chkFullRedeem.Checked = False Then

            dtBreach = New CalteNia.RS_TransactionService.dsTransaction.spComplianceCheckDataTable

            dtBreach = URServices.TransactionService.ComplianceCheck(sFundCode, sAccountcode, sAgentcode,
                                                                     IIf(cmbTrnCode.SelectedIndex = 0, "UP", "UR"),
                                                                     dtpValueDate.EditValue, calcGrossProceed.EditValue,
                                                                     calcOrderUnits.EditValue)

            ' If no row comes back, iBreachFlag and sBreachDesc keep their earlier values, and
            ' PopulateBreachDesc shows those again.
            If dtBreach.Rows.Count > 0 Then
                iBreachFlag = dtBreach(0).BreachFlag
                sBreachDesc = dtBreach(0).BreachDesc
            End If

            PopulateBreachDesc()

        End If

        ' This unit-balance check runs whether or not the compliance check above ran.
        CheckUnitNValueRedeem("MIN_UNIT_BAL", True)
    End Sub


    Private Sub PopulateBreachDesc()
        Dim arrBreach As String()
        Dim i As Integer

        ' The list is cleared on every call, so a flag other than 1 leaves it empty.
        ListBreachDetails.Items.Clear()

        If iBreachFlag = 1 Then
            ' Each "|"-separated piece becomes one item, and empty pieces are kept, so "A||B"
            ' gives three items.
            arrBreach = sBreachDesc.Split("|")

            For i = 0 To arrBreach.Count - 1
                ListBreachDetails.Items.Add(arrBreach(i))
            Next i
        End If

    End Sub

    Private Function GetBreachDescLine() As String
        Dim lstBreach As New List(Of String)
        For Each item In ListBreachDetails.Items
            ' Blank items are dropped and the rest are trimmed, so "A ", "" and "B" join to "A |
            ' B".
            If Not String.IsNullOrWhiteSpace(item.ToString) Then lstBreach.Add(item.ToString.Trim)
        Next
        Return String.Join(" | ", lstBreach)
    End Function

#End Region

#Region "Select All"

    Public Delegate Sub EditorSelectAllProc(ByVal c As Control)
    Private Sub calcEdit_Enter(sender As Object, e As EventArgs) Handles calcOrderPrice.Enter, calcOrderUnits.Enter, calcCommAdj.Enter, calcUpfRebate.Enter,
        calcBankCharges.Enter, calcBaseCommAmt.Enter, calcUpfChargeAmt.Enter, calcGrossProceed.Enter, calcNetProceed.Enter, CalcUpfrontGSTAmt.Enter, calcCpgUpfrontAmt.Enter,
        calcCpgCommAmt.Enter, calcUpfChargeRate.Enter
        ' BeginInvoke queues the select-all to run after the Enter event finishes, so the editor's
        ' own focus handling does not clear the selection.
        Me.BeginInvoke(New EditorSelectAllProc(AddressOf EditorSelectAll), CType(sender, Control))
    End Sub

    Private Sub EditorSelectAll(ByVal c As Control)
        ' This assumes the editor's first child is a TextBox, and CType throws
        ' InvalidCastException if it is not.
        CType(c.Controls(0), TextBox).SelectAll()
    End Sub

    Private Sub SetKeyControlColour()
        ' Highlighting marks the editor the user is expected to type into. The upfront rate is
        ' only highlighted for transaction index 0, with a different shade depending on the mode.
        If RGInvestMode.SelectedIndex = 0 Then
            ' By Amount
            calcGrossProceed.BackColor = Color.LightGoldenrodYellow

            calcOrderUnits.BackColor = Color.White
            If cmbTrnCode.SelectedIndex = 0 Then
                calcUpfChargeRate.BackColor = Color.LightGoldenrodYellow
            Else
                calcUpfChargeRate.BackColor = Color.White
            End If
        Else
            ' By Unit
            calcGrossProceed.BackColor = Color.White

            calcOrderUnits.BackColor = Color.LightGoldenrodYellow
            If cmbTrnCode.SelectedIndex = 0 Then
                calcUpfChargeRate.BackColor = Color.LightYellow
            Else
                calcUpfChargeRate.BackColor = Color.White
            End If
        End If
    End Sub
#End Region

End Class
