' Form for creating or editing one running-number prefix record. setCode must be called before the
' form loads: an empty m_Code means a new record, and a non-empty one means editing that prefix.
' Load fetches the rows for that prefix and fills the controls. Save either checks that a typed
' code does not already exist and adds a new row, or refetches the prefix's rows and overwrites
' them. Either way, the table goes to UpdateRunningNoPrefbyPrefix and the form closes.
Imports CalteNia
Imports CalteNia.RS_GeneralService
Imports CalteNia.RS_GeneralService.dsGeneralCALSAVO
Public Class FormCALSAVORunNo
    ''' <summary>
    ''' Shared by Load and Save to choose between edit mode (non-empty) and new-record mode (empty).
    ''' </summary>
    Dim m_Code As String = ""
    ''' <summary>
    ''' Load reads m_Code only once, so calling this after the form is shown has no effect on the
    ''' displayed fields.
    ''' </summary>
    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub FormCALSAVORunNo_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            If m_Code <> "" Then
                ' The prefix is locked in edit mode so the saved rows stay the ones fetched for
                ' m_Code.
                TxtCode.Enabled = False
                TxtCode.Text = m_Code
                Dim olistRunNo As New aaAAARunningNoPrefCalsavoDataTable
                olistRunNo = URServices.GeneralService.GetRunningNoPrefbyPrefix(m_Code)
                ' If several rows match, the controls end up holding the last row's values; with
                ' no rows they stay blank.
                For Each iitem As aaAAARunningNoPrefCalsavoRow In olistRunNo
                    TxtDesc.Text = iitem.PrcModDesc
                    TxtSeparator.Text = iitem.PrefixSep
                    TxtFinYear.Text = iitem.FinYear
                    TxtFinMth.Text = iitem.FinMth
                    TxtCurRunNo.Text = iitem.CurRunNo
                    TxtLength.Text = iitem.RunNoLength
                    TxtNoOfYear.Text = iitem.NoOfYear

                    ' Only the value 1 ticks the box, so 0, 2 or any other value leaves it
                    ' unchecked.
                    Select Case iitem.ResetByYear
                        Case 1
                            chkResetByYear.CheckState = CheckState.Checked
                        Case Else
                            chkResetByYear.CheckState = CheckState.Unchecked
                    End Select

                    Select Case iitem.ResetByMth
                        Case 1
                            chkResetByMonth.CheckState = CheckState.Checked
                        Case Else
                            chkResetByMonth.CheckState = CheckState.Unchecked
                    End Select
                Next
            End If
        Catch ex As Exception
            ' HandleException returns True when the policy wants the error rethrown; otherwise it
            ' is absorbed and the form stays open.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' Nothing is fetched, saved or closed unless the form's validation passes.
            If dvpData.Validate = True Then
                Dim olistSave As New aaAAARunningNoPrefCalsavoDataTable
                If m_Code = "" Then
                    ' This lookup serves as the duplicate check, and on success it also yields an
                    ' empty table with the right columns to add the new row to.
                    olistSave = URServices.GeneralService.GetRunningNoPrefbyPrefix(TxtCode.Text)
                    If olistSave.Rows.Count >= 1 Then
                        MessageBox.Show(TxtCode.Text & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return
                    End If

                    Dim r As aaAAARunningNoPrefCalsavoRow
                    r = olistSave.NewaaAAARunningNoPrefCalsavoRow
                    ' Text values go straight into the row's columns, so any column of a
                    ' non-string type depends on VB's implicit conversion of the typed text.
                    With r
                        .qPrefix = TxtCode.Text
                        .PrcModDesc = TxtDesc.Text
                        .PrefixSep = TxtSeparator.Text
                        .FinYear = TxtFinYear.Text
                        .FinMth = TxtFinMth.Text
                        .CurRunNo = TxtCurRunNo.Text
                        .RunNoLength = TxtLength.Text
                        .NoOfYear = TxtNoOfYear.Text

                        If chkResetByYear.CheckState = CheckState.Checked Then
                            .ResetByYear = 1
                        Else
                            .ResetByYear = 0
                        End If

                        If chkResetByMonth.CheckState = CheckState.Checked Then
                            .ResetByMth = 1
                        Else
                            .ResetByMth = 0
                        End If

                        ' The key-in stamp is rewritten on every save, including edits.
                        .KeyInDate = URServices.UtilitiesService.G_dtSysNow
                        .KeyInBy = SecurityManager.CurrentUser.qUserID
                    End With
                    olistSave.Rows.Add(r)
                Else
                    ' The rows are refetched rather than reused from Load, and every row matching
                    ' the prefix receives the same values.
                    olistSave = URServices.GeneralService.GetRunningNoPrefbyPrefix(m_Code)
                    For Each iitem As aaAAARunningNoPrefCalsavoRow In olistSave

                        iitem.PrcModDesc = TxtDesc.Text
                        iitem.PrefixSep = TxtSeparator.Text
                        iitem.FinYear = TxtFinYear.Text
                        iitem.FinMth = TxtFinMth.Text
                        iitem.CurRunNo = TxtCurRunNo.Text
                        iitem.RunNoLength = TxtLength.Text
                        iitem.NoOfYear = TxtNoOfYear.Text

                        If chkResetByYear.CheckState = CheckState.Checked Then
                            iitem.ResetByYear = 1
                        Else
                            iitem.ResetByYear = 0
                        End If

                        If chkResetByMonth.CheckState = CheckState.Checked Then
                            iitem.ResetByMth = 1
                        Else
                            iitem.ResetByMth = 0
                        End If

                        iitem.KeyInDate = URServices.UtilitiesService.G_dtSysNow
                        iitem.KeyInBy = SecurityManager.CurrentUser.qUserID

                    Next
                End If
                ' One call handles both paths, since the table holds either a row in the Added
                ' state or fetched rows in the Modified state.
                URServices.GeneralService.UpdateRunningNoPrefbyPrefix(olistSave)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The form closes only after a successful save, because an exception skips this
                ' line.
                Me.Close()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
