' Provides a form that either creates a counterparty or edits an existing one, chosen by whether
' setCode was called with a code before the form loads. In edit mode, Load reads the record
' through the general service and fills the fields. Save then either inserts a new row after
' checking that the code is not taken, or rewrites every row stored under the code. Both save
' paths stamp the current time and user before sending the table back to the service.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Imports CalteNia.RS_GeneralService

Public Class FormCALSAVOCounterParty

    ''' <summary>
    ''' An empty string means new-record mode; any other value is the code of the record being
    ''' edited.
    ''' </summary>
    Dim m_Code As String = ""

    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub FormCALSAVOCounterParty_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If m_Code <> "" Then
                ' The code is the lookup key for the later update, so it is locked while editing.
                TxtCode.Enabled = False
                TxtCode.Text = m_Code

                Dim sCounterParties As New dsGeneralCALSAVO.CounterPartyCalsavoDataTable
                sCounterParties = URServices.GeneralService.GetCounterPartybyCPCode(m_Code)
                ' If no row matches, the fields stay blank; if several match, the last row's
                ' values remain.
                For Each sCP As dsGeneralCALSAVO.CounterPartyCalsavoRow In sCounterParties
                    TxtName.Text = sCP.CPName
                    ' The type is stored as the combo's index, so the order of the combo items
                    ' must match the stored type numbers.
                    CmbCPType.SelectedIndex = sCP.CPType
                    TxtAddress.Text = sCP.Address
                    TxtTel.Text = sCP.Tel
                    TxtMobile.Text = sCP.Mobile
                Next

            End If

        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' When validation fails, nothing is saved and the form stays open.
            If dvpData.Validate() Then
                If m_Code = "" Then
                    Dim sCounterParties As New dsGeneralCALSAVO.CounterPartyCalsavoDataTable
                    Dim sCounterParty As dsGeneralCALSAVO.CounterPartyCalsavoRow

                    sCounterParties = URServices.GeneralService.GetCounterPartybyCPCode(TxtCode.Text)

                    ' Any existing row with this code blocks the insert and keeps the form open
                    ' for correction.
                    If sCounterParties.Rows.Count >= 1 Then
                        MessageBox.Show(TxtCode.Text & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                    ' A fresh table holds only the new row, so the update call receives just that
                    ' one added row.
                    sCounterParties = New dsGeneralCALSAVO.CounterPartyCalsavoDataTable
                    sCounterParty = sCounterParties.NewCounterPartyCalsavoRow

                    sCounterParty.qCPCode = TxtCode.Text
                    sCounterParty.CPName = TxtName.Text
                    sCounterParty.CPType = CmbCPType.SelectedIndex
                    sCounterParty.Address = TxtAddress.Text
                    sCounterParty.Tel = TxtTel.Text
                    sCounterParty.Mobile = TxtMobile.Text
                    sCounterParty.KeyInDate = DateTime.Now
                    sCounterParty.KeyInBy = SecurityManager.CurrentUser.qUserID

                    sCounterParties.Rows.Add(sCounterParty)
                    URServices.GeneralService.UpdateCounterParty(sCounterParties)


                    MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    Dim sCounterParties As New dsGeneralCALSAVO.CounterPartyCalsavoDataTable
                    sCounterParties = URServices.GeneralService.GetCounterPartybyCPCode(m_Code)
                    ' Every row returned for the code receives the same values and a new audit
                    ' stamp.
                    For Each sCounterParty As dsGeneralCALSAVO.CounterPartyCalsavoRow In sCounterParties
                        sCounterParty.CPName = TxtName.Text
                        sCounterParty.CPType = CmbCPType.SelectedIndex
                        sCounterParty.Address = TxtAddress.Text
                        sCounterParty.Tel = TxtTel.Text
                        sCounterParty.Mobile = TxtMobile.Text
                        sCounterParty.KeyInDate = DateTime.Now
                        sCounterParty.KeyInBy = SecurityManager.CurrentUser.qUserID
                    Next
                    URServices.GeneralService.UpdateCounterParty(sCounterParties)
                    MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                Me.Close()
            End If

        Catch ex As Exception
            ' The policy decides whether to rethrow; when it returns True, the original exception
            ' propagates to the caller.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub
End Class
