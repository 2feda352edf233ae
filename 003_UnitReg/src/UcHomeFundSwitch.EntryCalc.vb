' Event handlers for a fund switch entry form. When the agent, account or fund selection changes,
' the code fetches settlement dates for the switch-out ("SO") and switch-in ("SI") legs, loads the
' redeemable units and value for the source fund, and enables the from-amount editors only when
' units are available. Unit editors are rounded to a per-fund precision, and a fixed select-all
' happens on entry. Compliance results are kept in the shared fields iBreachFlag and sBreachDesc,
' which PopulateBreachDesc renders into a list. Handlers with a Try hand exceptions to the
' "PresentationPolicy" policy and rethrow only when it asks.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class UcHomeFundSwitch
    Inherits DevExpress.XtraEditors.XtraUserControl


#Region "FT"

    ''' <summary>
    ''' One handler serves all four combos, so any of these changes recomputes both settlement dates
    ''' and the available balance.
    ''' </summary>
    Private Sub CmbAgentCode_EditValueChanged(sender As Object, e As EventArgs) Handles CmbAgentCode.EditValueChanged, CmbAccCode.EditValueChanged, cmbFundFrom.EditValueChanged, CmbFundTo.EditValueChanged
        Try
            ' The date bounds skip unset or out-of-range picker values. The non-short-circuit And
            ' evaluates every operand, which is harmless here because none has side effects.
            If dtpValueDate.DateTime > CDate("1-Jan-1900") And dtpValueDate.DateTime < CDate("1-Jan-3000") And cmbFundFrom.Text <> "" And CmbAgentCode.Text <> "" Then
                Dim dSettDate As DateTime = CalteNia.URServices.TransactionService.GetSettDate(cmbFundFrom.Text, CmbAgentCode.Text, "SO", dtpValueDate.DateTime, 1)
                dtpSettleDate.DateTime = dSettDate
            End If

            If dtpValueDateTo.DateTime > CDate("1-Jan-1900") And dtpValueDateTo.DateTime < CDate("1-Jan-3000") And CmbFundTo.Text <> "" And CmbAgentCode.Text <> "" Then
                Dim dSettDate As DateTime = CalteNia.URServices.TransactionService.GetSettDate(CmbFundTo.Text, CmbAgentCode.Text, "SI", dtpValueDateTo.DateTime, 1)
                dtpSettleDateTo.DateTime = dSettDate
            End If

            ' Without all three codes, the else branch hides the labels and zeroes and disables
            ' the from editors, so no stale amount survives a cleared selection.
            If cmbFundFrom.Text <> "" And CmbAccCode.Text <> "" And CmbAgentCode.Text <> "" Then
                ' The precision comes back as text from a lookup keyed by fund code. CInt throws
                ' on a non-numeric result, and that exception goes to the policy below.
                Dim iCalsavoUnitRounding As Int32 = CInt(CalteNia.URServices.UtilitiesService.GetDesc("UnitRounding", "FundCalsavo", "qFundCode", cmbFundFrom.Text, ""))
                Dim dtRedeemable As New CalteNia.RS_TransactionService.dsTransaction.sp_GetCurrentUnitnValueForRedeemptionDataTable
                dtRedeemable = CalteNia.URServices.TransactionService.GetCurrentUnitsValueforRedemption(dtpAccDate.DateTime, CmbAccCode.Text, cmbFundFrom.Text, "N|A", LblSwitchID.Text, CmbAgentCode.Text)
                ' The early exits leave TotalUnit, TotalValue and the editors' enabled state as
                ' they were before.
                If dtRedeemable.Rows.Count < 1 Then
                    LblAvailableUnit.Text = "No Units Available."
                    LblAvailableValue.Text = "No Units Available."
                    Exit Sub
                End If

                ' A zero unit count or a zero value is treated the same as no row at all.
                If dtRedeemable(0).TotalUnits = 0 Or dtRedeemable(0).TotalValues = 0 Then
                    LblAvailableUnit.Text = "No Units Available."
                    LblAvailableValue.Text = "No Units Available."
                    Exit Sub
                End If
                TotalUnit = dtRedeemable(0).TotalUnits
                TotalValue = dtRedeemable(0).TotalValues
                ' FormatNumber pads to the fund precision. For example, 12.5 units with precision
                ' 4 shows as 12.5000, while the value always uses 2 decimals.
                LblAvailableUnit.Text = "Total Units Available: " & FormatNumber(TotalUnit, iCalsavoUnitRounding)
                LblAvailableValue.Text = "Total Value Available: " & FormatNumber(TotalValue, 2)
                LblAvailableUnit.Visible = True
                LblAvailableValue.Visible = True
                CalcEditUnitFrom.Enabled = True
                CalcEditValueFrom.Enabled = True
            Else
                LblAvailableUnit.Visible = False
                LblAvailableValue.Visible = False
                CalcEditUnitFrom.Enabled = False
                CalcEditValueFrom.Enabled = False
                CalcEditUnitFrom.Value = 0
                CalcEditValueFrom.Value = 0
            End If
        Catch ex As Exception
            ' HandleException returns True when the policy wants a rethrow. A bare Throw keeps the
            ' original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub

    Private Sub dtpAccDate_EditValueChanged(sender As Object, e As EventArgs) Handles dtpAccDate.EditValueChanged
        Try
            ' The grid reloads only for account dates inside the same bounds used for the value
            ' dates.
            If dtpAccDate.DateTime > CDate("1-Jan-1900") And dtpAccDate.DateTime < CDate("1-Jan-3000") Then
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Rounding happens inside the change handler itself. The reassignment can only re-enter with
    ''' an already-rounded number, which rounds to itself, so re-entry settles. With no fund
    ''' selected, 2 decimals apply, so 10.125 becomes 10.13 (midpoint away from zero).
    ''' </summary>
    Private Sub CalcEditUnitFrom_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEditUnitFrom.EditValueChanged

        Dim iCalsavoUnitRounding As Int32

        If cmbFundFrom.Text = "" Then
            iCalsavoUnitRounding = 2
        Else
            iCalsavoUnitRounding = CInt(CalteNia.URServices.UtilitiesService.GetDesc("UnitRounding", "FundCalsavo", "qFundCode", cmbFundFrom.Text, ""))

        End If

        CalcEditUnitFrom.Value = Math.Round(CalcEditUnitFrom.Value, iCalsavoUnitRounding, MidpointRounding.AwayFromZero)

    End Sub

    ''' <summary>
    ''' Mirrors the source-fund rounding, but uses the target fund's precision.
    ''' </summary>
    Private Sub CalcEditUnitTo_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEditUnitTo.EditValueChanged

        Dim iCalsavoUnitRounding As Int32

        If CmbFundTo.Text = "" Then
            iCalsavoUnitRounding = 2
        Else
            iCalsavoUnitRounding = CInt(CalteNia.URServices.UtilitiesService.GetDesc("UnitRounding", "FundCalsavo", "qFundCode", CmbFundTo.Text, ""))

        End If

        CalcEditUnitTo.Value = Math.Round(CalcEditUnitTo.Value, iCalsavoUnitRounding, MidpointRounding.AwayFromZero)

    End Sub

    ''' <summary>
    ''' Unlike the shared combo handler, a change of the switch-out value date also reruns the
    ''' compliance check, because that check is dated by this picker.
    ''' </summary>
    Private Sub dtpValueDate_EditValueChanged(sender As Object, e As EventArgs) Handles dtpValueDate.EditValueChanged
        Try
            If dtpValueDate.DateTime > CDate("1-Jan-1900") And dtpValueDate.DateTime < CDate("1-Jan-3000") And cmbFundFrom.Text <> "" And CmbAgentCode.Text <> "" Then
                Dim sSettDate As DateTime = CalteNia.URServices.TransactionService.GetSettDate(cmbFundFrom.Text, CmbAgentCode.Text, "SO", dtpValueDate.DateTime, 1)
                dtpSettleDate.DateTime = sSettDate
                ComplianceCheck()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The switch-in leg only gets its settlement date; compliance checks look at the switch-out
    ''' leg alone.
    ''' </summary>
    Private Sub dtpValueDateTo_EditValueChanged(sender As Object, e As EventArgs) Handles dtpValueDateTo.EditValueChanged
        Try
            If dtpValueDateTo.DateTime > CDate("1-Jan-1900") And dtpValueDateTo.DateTime < CDate("1-Jan-3000") And CmbFundTo.Text <> "" And CmbAgentCode.Text <> "" Then
                Dim sSettDate As DateTime = CalteNia.URServices.TransactionService.GetSettDate(CmbFundTo.Text, CmbAgentCode.Text, "SI", dtpValueDateTo.DateTime, 1)
                dtpSettleDateTo.DateTime = sSettDate
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Switch-all zeroes the unit amount and locks the amount editors. ComplianceCheck then clears
    ''' the breach state because the box is checked.
    ''' </summary>
    Private Sub ceSwitchAll_CheckedChanged(sender As Object, e As EventArgs) Handles ceSwitchAll.CheckedChanged
        If ceSwitchAll.Checked = True Then
            CalcEditUnitFrom.EditValue = 0
            CalcEditUnitFrom.Enabled = False
            CalcEditValueFrom.Enabled = False
            CalcEditUnitTo.Enabled = False
        Else
            CalcEditUnitFrom.Enabled = True
            CalcEditValueFrom.Enabled = True
            CalcEditUnitTo.Enabled = True
        End If
        ComplianceCheck()
    End Sub

    Public Delegate Sub EditorSelectAllProc(c As Control)

    Private Sub calcEdit_Enter(sender As Object, e As EventArgs) Handles CalcEditUnitFrom.Enter, CalcEditValueFrom.Enter, CalcEditUnitTo.Enter, CalcEditSwitchFee.Enter
        ' BeginInvoke posts the select-all to the message queue, so it runs after focus handling
        ' finishes instead of being undone by the click that gave focus.
        BeginInvoke(New EditorSelectAllProc(AddressOf EditorSelectAll), CType(sender, Control))
    End Sub

    Private Sub EditorSelectAll(c As Control)
        ' This assumes the editor's first child control is a TextBox; CType throws otherwise.
        CType(c.Controls(0), TextBox).SelectAll()
    End Sub

    Private Sub calcEdit_LostFocus(sender As Object, e As EventArgs) Handles CalcEditUnitFrom.LostFocus, CalcEditValueFrom.LostFocus
        ComplianceCheck()
    End Sub

    ''' <summary>
    ''' The check covers only the switch-out leg, passing 0 as the value and the unit amount from
    ''' the editor.
    ''' </summary>
    Private Sub ComplianceCheck()
        If ceSwitchAll.Checked = False Then

            If cmbFundFrom.Text <> "" And CmbAccCode.Text <> "" And CmbAgentCode.Text <> "" Then

                Dim dtCompliance As New CalteNia.RS_TransactionService.dsTransaction.spComplianceCheckDataTable
                dtCompliance = CalteNia.URServices.TransactionService.ComplianceCheck(cmbFundFrom.Text, CmbAccCode.Text, CmbAgentCode.Text, "SO", CDate(dtpValueDate.EditValue), 0, CalcEditUnitFrom.Value)
                ' When no row comes back, the previous flag and description stay and are shown
                ' again.
                If dtCompliance.Rows.Count > 0 Then
                    iBreachFlag = CInt(dtCompliance(0).BreachFlag)
                    sBreachDesc = dtCompliance(0).BreachDesc
                End If
                PopulateBreachDesc()
            End If
        Else
            iBreachFlag = 0
            ListBreachDetails.Items.Clear()
        End If
    End Sub

    ''' <summary>
    ''' A flag of 1 splits the pipe-delimited description into one list item per part, so "A|B"
    ''' gives two entries. Any other flag leaves the list empty.
    ''' </summary>
    Private Sub PopulateBreachDesc()

        ListBreachDetails.Items.Clear()

        If iBreachFlag = 1 Then
            Dim sBreachDetail() As String
            sBreachDetail = sBreachDesc.Split(CChar("|"))


            For i As Integer = 0 To sBreachDetail.Count - 1
                Me.ListBreachDetails.Items.Add(sBreachDetail(i))
            Next
        End If

    End Sub

#End Region

    Private Sub CalcEditSwitchFee_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEditSwitchFee.EditValueChanged
        Try
            CalcGSTFee()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' GST equals the fee times the rate rounded to 2 decimals, plus the fixed amount rounded
    ''' separately. Both are looked up by "USF" and the value date. For example, a fee of 100 at
    ''' rate 0.06 with a fixed 0.5 gives 6.00 + 0.50 = 6.50.
    ''' </summary>
    Private Sub CalcGSTFee()
        CalcEditSwitchFeeGST.EditValue = Math.Round(CalcEditSwitchFee.EditValue * CalteNia.URServices.UtilitiesService.g_dGSTRate("USF", CDate(dtpValueDate.EditValue)), 2, MidpointRounding.AwayFromZero) + Math.Round(CalteNia.URServices.UtilitiesService.g_dGSTFixAmt("USF", CDate(dtpValueDate.EditValue)), 2, MidpointRounding.AwayFromZero)
    End Sub


End Class
