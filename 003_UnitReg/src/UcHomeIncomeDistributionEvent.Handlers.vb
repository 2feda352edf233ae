' Event handlers for a DevExpress user control that declares income distribution events for funds
' and lists, generates, reverses and cancels them. Lookup edits reload their lists on demand, and
' the declaration tab's calculator fields recompute units, withholding tax, local taxation,
' reinvestment and net distribution as their inputs change. The bCalc flag turns off the fund- and
' date-driven recalculation while a grid row is copied into the form. Generate, reset and cancel
' append their service messages to ListMessage, and these actions and save then refresh the grid
' through ListEvent using the generation ex-date. Errors go to the Enterprise Library
' "PresentationPolicy" handler, which decides whether to rethrow.
Imports DevExpress.XtraEditors
Imports ValmeLor
Imports RiskkControls
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports CalteNia
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports System.Linq
Imports DevExpress.XtraRichEdit.Commands
Imports System.Data
Imports System.ComponentModel.DataAnnotations
Imports System.Data.OleDb
Imports DevExpress.Pdf
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class UcHomeIncomeDistributionEvent
    Inherits XtraUserControl


#Region "Lookup Button Event"
    ''' <summary>
    ''' The Down button reloads the full list with an empty filter before opening the popup. The
    ''' Plus button opens a maintenance dialog for the fund or for the DistType attribute and
    ''' disposes it when it closes; the list is not reloaded afterwards.
    ''' </summary>
    Private Sub CmbControl_ButtonPressed(sender As Object, e As ButtonPressedEventArgs)
        Try
            If e.Button.Kind = ButtonPredefines.Down Then
                LoadCmb(CType(sender, LookUpEdit), "")
                ' sender is typed Object, so this call and the Name lookup below are resolved at
                ' run time.
                sender.ShowPopup()
            ElseIf e.Button.Kind = ButtonPredefines.Plus Then
                Select Case sender.Name
                    Case "cmbFundCode" : Dim frm_Fund As New FormCALSAVOFund() : frm_Fund.ShowDialog() : frm_Fund.Dispose()
                    Case "cmbDistType" : Dim frmfm As New FormCALSAVOAttribute : frmfm.setCode("DistType", "") : frmfm.ShowDialog() : frmfm.Dispose()
                End Select
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Text typed into a lookup is used as the filter to reload its list, and the popup is reopened
    ''' to show the matches.
    ''' </summary>
    Private Sub CmbControl_ProcessNewValue(sender As Object, e As ProcessNewValueEventArgs)
        Try
            If sender.Text IsNot Nothing Then
                LoadCmb(CType(sender, LookUpEdit), sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Marking the spin as handled stops the mouse wheel and arrow keys from stepping through the
    ''' lookup values.
    ''' </summary>
    Private Sub CmbControl_Spin(sender As Object, e As SpinEventArgs)
        Try
            e.Handled = True
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Initialise runs in both branches. Only new-event mode then marks status and event ID as "N"
    ''' and unlocks the declaration controls.
    ''' </summary>
    Private Sub chkNewEvent_CheckedChanged(sender As Object, e As EventArgs) Handles chkNewEvent.CheckedChanged
        Try
            If chkNewEvent.Checked Then
                Initialise()
                txtStatus.Text = "N"
                txtEventID.Text = "N"
                ControlsEnable(objNewEvent, True)
            Else
                Initialise()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Try
            ' Unchecking raises chkNewEvent_CheckedChanged, which also calls Initialise, so the
            ' form can be cleared twice. Both calls are needed before the validation marks on the
            ' three required fields are removed.
            chkNewEvent.Checked = False
            Initialise()
            RemoveControlValidateError(New Object() {cmbFundCode, calcDistPerUnit, calcGDistPerUnnit})
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            Dim sMsg As String = ""
            ' A zero net distribution is saved only after the user confirms it.
            If calcNetDist.Value = 0 Then
                If MsgBox("Net Distribution Amount 0. Continue to Save?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Validation") = MsgBoxResult.No Then Exit Sub
            End If
            If SaveEvent(sMsg) Then
                MessageBox.Show(sMsg, "Save Event Declaration", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' After a successful save the form leaves new-event mode, is cleared and the list
                ' is refreshed for the chosen generation ex-date.
                chkNewEvent.Checked = False
                Initialise()
                ListEvent(dtpGenExDate.EditValue)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnList_Click(sender As Object, e As EventArgs) Handles btnList.Click
        Try
            ListEvent(dtpGenExDate.EditValue)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Loads the focused grid row into the declaration tab. bCalc is cleared first so that
    ''' assigning the fund and dates does not rerun the unit and withholding lookups and overwrite
    ''' the stored figures. It is set back on both the success and the error path. Handlers without
    ''' that check, such as the per-unit and taxation fields, still fire as each value is assigned.
    ''' </summary>
    Private Sub gcGenIncDist_DoubleClick(sender As Object, e As EventArgs) Handles gcGenIncDist.DoubleClick
        Try
            chkNewEvent.Checked = False
            bCalc = False
            With gvGenIncDist
                ' Number of decimal places configured for the fund's units, used below to round
                ' the total units.
                Dim iUnitRound As Integer = URServices.UtilitiesService.GetDesc("UnitRounding", "FundCalsavo", "qFundCode", .GetFocusedRowCellValue(gccFundCode), "")

                txtEventID.Text = gvGenIncDist.GetFocusedRowCellValue(gccEventID)
                txtDescription.Text = .GetFocusedRowCellValue(gccDescription)
                txtDistNo.Text = .GetFocusedRowCellValue(gccDistNo)
                cmbDistType.SetMyValue(.GetFocusedRowCellValue(gccDistType))
                ' Loading the lookup filtered by the row's fund puts that fund in the list before
                ' its EditValue is assigned at the end.
                LoadCmb(cmbFundCode, .GetFocusedRowCellValue(gccFundCode))
                dtpEntitlementDate.EditValue = .GetFocusedRowCellValue(gccEntitlementDate)
                dtpExDate.EditValue = .GetFocusedRowCellValue(gccExDate)
                dtpPayDate.EditValue = .GetFocusedRowCellValue(gccPaymentDate)
                calcDistPerUnit.Value = .GetFocusedRowCellValue(gccDistPerUnit)
                calcGDistPerUnnit.Value = .GetFocusedRowCellValue(gccGDistPerUnit)
                calcTaxRate.Value = .GetFocusedRowCellValue(gccTaxRate)
                CalcWTHTax.Value = .GetFocusedRowCellValue(gccWTHTaxRate)
                CalcWTHTaxAmt.Value = .GetFocusedRowCellValue(gccWTHTaxAmt)
                calcWTHTaxUnit.Value = .GetFocusedRowCellValue(gccWTHTaxUnit)
                calcDivEqualization.Value = .GetFocusedRowCellValue(gccDivEqualization)
                calcTotDist.Value = .GetFocusedRowCellValue(gccTotDist)
                calcNAVBeforeDist.Value = .GetFocusedRowCellValue(gccNAVBeforeDist)
                calcNewUnitPrice.Value = .GetFocusedRowCellValue(gccNewUnitPrice)
                dtpReInvestDate.EditValue = .GetFocusedRowCellValue(gccReinvestDate)
                calcReinvestUnit.Value = .GetFocusedRowCellValue(gccReinvestUnit)
                calcReInvestAmt.Value = .GetFocusedRowCellValue(gccReinvestAmt)
                calcNetDist.Value = .GetFocusedRowCellValue(gccNetDistAmount)
                calcLocTaxation.Value = .GetFocusedRowCellValue(gccLocalTaxation)
                calcForTaxation.Value = .GetFocusedRowCellValue(gccForTaxation)
                calcTaxIncome.Value = .GetFocusedRowCellValue(gccTaxIncome)
                calcNonAllowExp.Value = .GetFocusedRowCellValue(gccNonAllowExp)
                calcNonTaxInc.Value = .GetFocusedRowCellValue(gccNonTaxableInc)
                txtStatus.Text = .GetFocusedRowCellValue(gccStatus)
                ' Rounds away from zero at the fund's unit precision. For example, 10.125 units
                ' with 2 places becomes 10.13.
                calcTotUnits.Value = Math.Round(.GetFocusedRowCellValue(gccTotalUnits), iUnitRound, MidpointRounding.AwayFromZero)
                cmbFundCode.EditValue = .GetFocusedRowCellValue(gccFundCode)
            End With

            ' Status "N" leaves the declaration editable. Status "R" locks it but opens the
            ' reinvestment controls. Any other status is read-only.
            If txtStatus.Text = "N" Then
                ControlsEnable(objNewEvent, True)
            ElseIf txtStatus.Text = "R" Then
                ControlsEnable(objNewEvent, False)
                ControlsEnable(objReInv, True)
            Else
                ControlsEnable(objNewEvent, False)
            End If
            xtcEvent.SelectedTabPage = xtpDeclareEvent
            bCalc = True
        Catch ex As Exception
            bCalc = True
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        Try
            Dim sMsg As String = ""
            ' Disabling the three buttons prevents a second run or a list refresh while generation
            ' is in progress. Finally re-enables them even after an error.
            ControlsEnable(New Object() {btnGenerate, btnResetStatus, btnList}, False)
            If GenerateIncomeDist(sMsg) Then
                If sMsg <> "" Then
                    ' The service message uses ";" as a line separator. A leading ";" adds a blank
                    ' separator item when the list already has entries. For example, "A;B" becomes
                    ' the items "", "[time]", "Generate Income Distribution::", "A" and "B".
                    sMsg = "[" & Date.Now & "];Generate Income Distribution::;" & sMsg
                    If ListMessage.Items.Count > 0 Then sMsg = ";" & sMsg
                    Dim vMessage As String = sMsg
                    Dim vMsg As String() = vMessage.Split(";")
                    For Each vMsgValue In vMsg
                        ListMessage.Items.Add(vMsgValue.ToString)
                    Next
                End If
                MsgBox("Process Done!", MsgBoxStyle.Information, "Generate Income Distribution")
                ListEvent(dtpGenExDate.EditValue)
            End If
        Catch ex As SqlException
            Dim ex1 As SqlException = If(TypeOf ex Is SqlException, DirectCast(ex, SqlException), Nothing)
            MsgBox(ex1.Message(), MsgBoxStyle.Critical, "Error")
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        Finally
            ControlsEnable(New Object() {btnGenerate, btnResetStatus, btnList}, True)
        End Try
    End Sub

    Private Sub btnResetStatus_Click(sender As Object, e As EventArgs) Handles btnResetStatus.Click
        Try
            Dim sMsg As String = ""
            ' Follows the same message-list pattern as generation, with its own header line.
            If ResetIncomeDist(sMsg) Then
                If sMsg <> "" Then
                    sMsg = "[" & Date.Now & "];Reversed Income Distribution.::;" & sMsg
                    If ListMessage.Items.Count > 0 Then sMsg = ";" & sMsg
                    Dim vMessage As String = sMsg
                    Dim vMsg As String() = vMessage.Split(";")
                    For Each vMsgValue In vMsg
                        ListMessage.Items.Add(vMsgValue.ToString)
                    Next
                End If
                MessageBox.Show("Reversal Done!", "Reset Income Distribution", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ListEvent(dtpGenExDate.EditValue)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub chkReinvest_CheckedChanged(sender As Object, e As EventArgs) Handles chkReinvest.CheckedChanged

    End Sub

    Private Sub calcTaxRate_EditValueChanged(sender As Object, e As EventArgs) Handles calcTaxRate.EditValueChanged
        Try
            ' Local taxation is the tax rate times taxable income, rounded to 2 places. For
            ' example, 0.24 × 1000.555 = 240.1332, which gives 240.13. Only a change of rate
            ' triggers this, and the new value then reruns the net distribution through
            ' calc_EditValueChanged.
            calcLocTaxation.Value = Math.Round(calcTaxRate.Value * calcTaxIncome.Value, 2, MidpointRounding.AwayFromZero)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' A change in any of these amount fields recomputes the net distribution.
    ''' </summary>
    Private Sub calc_EditValueChanged(sender As Object, e As EventArgs) Handles calcDivEqualization.EditValueChanged, calcNonTaxInc.EditValueChanged, calcNonAllowExp.EditValueChanged, _
            calcTaxIncome.EditValueChanged, calcLocTaxation.EditValueChanged, calcForTaxation.EditValueChanged, _
            CalcWTHTaxAmt.EditValueChanged
        Try
            CalcNetDistribution()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub txtDistNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDistNo.KeyPress
        Try
            ' Only backspace (code 8) and the digits 0–9 (codes 48–57) get through. Every other
            ' key typed is discarded.
            If Asc(e.KeyChar) <> 8 Then
                If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                    e.Handled = True
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Both arguments go unused. The call only pumps pending window messages, so the control keeps
    ''' repainting while a long-running caller works.
    ''' </summary>
    Public Sub UpdateProgress(v_iProgress As Integer, v_sMsg As String)
        Try
            Application.DoEvents()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Runs for changes to the fund, ex-date, entitlement date or withholding rate, and only while
    ''' bCalc is set. The withholding rate is dWTHTaxRate when the fund's type is in
    ''' sWTHTaxFundType, otherwise 0. Assigning CalcWTHTax raises this handler again when the value
    ''' differs, and the repeat assigns the same rate.
    ''' </summary>
    Private Sub dtpExDate_EditValueChanged(sender As Object, e As EventArgs) Handles cmbFundCode.EditValueChanged, dtpExDate.EditValueChanged, dtpEntitlementDate.EditValueChanged, CalcWTHTax.EditValueChanged
        Try
            If bCalc Then
                If cmbFundCode.EditValue <> "" Then
                    Dim sFType As String
                    sFType = URServices.UtilitiesService.GetDesc("qFundType", "FundCalsavo", "qFundCode", cmbFundCode.EditValue, "")
                    If sWTHTaxFundType.Contains(sFType) Then
                        CalcWTHTax.Value = dWTHTaxRate
                    Else
                        CalcWTHTax.Value = 0
                    End If

                End If

                ' An ex-date must be present, but the unit query uses the entitlement date. The
                ' "%%" filter is passed where the reinvestment query uses "R". Withholding units
                ' are kept only when the withholding rate is non-zero.
                If cmbFundCode.EditValue <> "" And CStr(dtpExDate.EditValue) <> "" Then
                    Dim cInc As New ClassIncomeDistribution
                    Dim dUnit As Double = 0
                    Dim dWTHUnit As Double = 0

                    URServices.TransactionService.GetIncomeDistUnitbyFund(cmbFundCode.EditValue, dtpEntitlementDate.EditValue, "%%", calcDistPerUnit.Value, dUnit, dWTHUnit)
                    calcTotUnits.Value = dUnit
                    If CalcWTHTax.Value <> 0 Then
                        calcWTHTaxUnit.Value = dWTHUnit
                    Else
                        calcWTHTaxUnit.Value = 0
                    End If

                    ' The distribution number is recalculated because a fund change can alter the
                    ' count of prior events.
                    GetDistNo()
                End If
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' In new-event mode only, the number is one more than the count of this fund's events with
    ''' status Y or N under the fund's company. For example, three such rows gives "4". Single
    ''' quotes are doubled so the values stay valid SQL literals.
    ''' </summary>
    Private Sub GetDistNo()
        If chkNewEvent.Checked Then
            Dim dtRs As New DataTable
            Dim sCoID As String = URServices.UtilitiesService.GetDesc("qCompanyID", "FundCalsavo", "qFundCode", cmbFundCode.EditValue, "")
            dtRs = URServices.UtilitiesService.GetALLColDT("qEventID|qFundCode", "IncomeDistributionEvent", "", "qFundCode = '" & Replace(CStr(cmbFundCode.EditValue), "'", "''") & "' and Status IN ('Y','N') and FundCoID = '" & Replace(sCoID, "'", "''") & "'", Nothing, Nothing)
            txtDistNo.Text = dtRs.Rows.Count + 1
        End If
    End Sub

    ''' <summary>
    ''' Uses the same service as the unit lookup with the "R" filter. It writes the reinvestment
    ''' units into calcReinvestUnit as a side effect and returns them. The second output is
    ''' discarded.
    ''' </summary>
    Private Function GetReinvCummUnit() As Double
        Dim dTotalUnit As Double = 0
        Dim tassign As Double = 0

        URServices.TransactionService.GetIncomeDistUnitbyFund(cmbFundCode.EditValue, dtpEntitlementDate.EditValue, "R", calcDistPerUnit.EditValue, dTotalUnit, tassign)
        calcReinvestUnit.Value = dTotalUnit

        Return dTotalUnit
    End Function

    Private Sub calcDistPerUnit_EditValueChanged(sender As Object, e As EventArgs) Handles calcDistPerUnit.EditValueChanged
        Try
            ' Net distribution is the per-unit rate times the total units already loaded, rounded
            ' to 2 places. For example, 0.0525 × 10000 = 525.00. A later change to total units
            ' does not rerun this handler.
            calcNetDist.Value = Math.Round(calcDistPerUnit.Value * calcTotUnits.Value, 2, MidpointRounding.AwayFromZero)
            ' The reinvestment amount uses the reinvestment-unit total just fetched, rounded to 2
            ' places.
            calcReInvestAmt.Value = Math.Round(Convert.ToDouble(calcDistPerUnit.Value) * GetReinvCummUnit(), 2, MidpointRounding.AwayFromZero)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            Dim sMsg As String = ""
            Dim sEventID As String = ""

            ' Collects the IDs of the ticked rows into one "|"-separated string, for example
            ' "E1|E2". The loop covers the view's rows, so filtered-out rows are not included.
            For i As Integer = 0 To gvGenIncDist.RowCount - 1
                If gvGenIncDist.GetRowCellValue(i, gccSelect) = True Then
                    If sEventID = "" Then
                        sEventID = gvGenIncDist.GetRowCellValue(i, gccEventID)
                    Else
                        sEventID = sEventID + ("|" & gvGenIncDist.GetRowCellValue(i, gccEventID))
                    End If
                End If
            Next

            ' With nothing ticked, the service is not called.
            If sEventID = "" Then
                MessageBox.Show("No Record Selected!", "Cancel Income Distribution Event", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            URServices.TransactionService.CancelIncomeDistEvent(sEventID, sMsg)

            ' Uses the same message-list pattern. The completion box appears whether or not the
            ' service returned messages.
            If sMsg <> "" Then
                sMsg = "[" & Date.Now & "];Cancel Income Distribution.::;" & sMsg
                If ListMessage.Items.Count > 0 Then sMsg = ";" & sMsg
                Dim vMessage As String = sMsg
                Dim vMsg As String() = vMessage.Split(";")
                For Each vMsgValue In vMsg
                    ListMessage.Items.Add(vMsgValue.ToString)
                Next
            End If
            MessageBox.Show("Done! Please refer Message(s) Box for Details.", "Cancel Income Distribution Event", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ListEvent(dtpGenExDate.EditValue)

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
