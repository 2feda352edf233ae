' Creates or edits an agency record through the agent service. Callers set the code with setCode
' before showing the form: an empty code means a new agency, otherwise Load locks the code box and
' fills in the name, and Save writes the edited name back.
Imports CalteNia

Public Class FormCALSAVOAgency
    ''' <summary>
    ''' Empty string marks new-record mode; any other value is the code of the agency being edited.
    ''' </summary>
    Dim m_Code As String = ""
    Public Sub setCode(v_sCode As String)
        m_Code = v_sCode
    End Sub
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            Dim v_dtRow As CalteNia.RS_AgentService.dsAgent.AgencyCalsavoRow

            Dim v_dtb As New CalteNia.RS_AgentService.dsAgent.AgencyCalsavoDataTable

            If dvpData.Validate Then

                ' A new row takes its code from the text box; in edit mode the fetched rows keep
                ' their code, and only the name and audit fields change.
                If m_Code = "" Then
                    v_dtRow = v_dtb.NewAgencyCalsavoRow
                    v_dtRow.qAgencyCode = TxtType.Text
                    v_dtRow.AgencyName = TxtDesc.Text
                    v_dtRow.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                    v_dtRow.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    v_dtb.Rows.Add(v_dtRow)
                Else
                    v_dtb = URServices.AgentService.GetAgencybyAgencyCode(m_Code)
                    ' Every row returned for the code gets the same name and stamp; if none comes
                    ' back, the update is sent an empty table.
                    For Each rowClass As CalteNia.RS_AgentService.dsAgent.AgencyCalsavoRow In v_dtb
                        rowClass.AgencyName = TxtDesc.Text
                        rowClass.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                        rowClass.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    Next
                End If


                URServices.AgentService.UpdateAgencyCalsavo(v_dtb)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If


        Catch ex As Exception
            ' The policy decides whether the exception is rethrown.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub FormCALSAVOAccountCAT_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            If m_Code <> "" Then
                TxtType.Enabled = False
                TxtType.Text = m_Code
                Dim v_dtb As New CalteNia.RS_AgentService.dsAgent.AgencyCalsavoDataTable

                v_dtb = URServices.AgentService.GetAgencybyAgencyCode(m_Code)

                ' If several rows match, the last one's name is shown.
                For Each rowClass As CalteNia.RS_AgentService.dsAgent.AgencyCalsavoRow In v_dtb
                    TxtDesc.Text = rowClass.AgencyName
                Next

            End If

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
