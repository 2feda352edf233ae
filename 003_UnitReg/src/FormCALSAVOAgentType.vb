' Lets the user add or edit one agent type with a code and a description. Calling setCode with an
' existing code before the form loads switches it to edit mode, and the Load handler then locks
' the code box and fills in the stored description. Saving either builds one new row or changes
' the fetched rows, stamps the time and current user, sends the table to the agent service and
' closes the form.
Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Public Class FormCALSAVOAgentType
    ''' <summary>
    ''' Empty means a new agent type; any other value is the existing code that both handlers branch
    ''' on.
    ''' </summary>
    Private m_Code As String = ""
    Public Sub setCode(v_sCode As String)
        m_Code = v_sCode
    End Sub
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            Dim dtAgentTypeCALSAVO As New CalteNia.RS_AgentService.dsAgent.AgentTypeCalsavoDataTable
            If dvpData.Validate Then
                ' In edit mode the rows are fetched again by m_Code, so TxtType is never written
                ' back; only the description and audit fields change.
                If m_Code = "" Then
                    Dim drAgentTypeCALSAVO As CalteNia.RS_AgentService.dsAgent.AgentTypeCalsavoRow
                    drAgentTypeCALSAVO = dtAgentTypeCALSAVO.NewAgentTypeCalsavoRow
                    drAgentTypeCALSAVO.qAgentType = TxtType.Text
                    drAgentTypeCALSAVO.Description = TxtDesc.Text
                    drAgentTypeCALSAVO.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                    drAgentTypeCALSAVO.LastKeyInBy = CalteNia.SecurityManager.CurrentUser.qUserID
                    dtAgentTypeCALSAVO.Rows.Add(drAgentTypeCALSAVO)
                Else
                    dtAgentTypeCALSAVO = URServices.AgentService.GetAgentTypebyAgentType(m_Code)
                    For Each drAgentTypeCALSAVO As CalteNia.RS_AgentService.dsAgent.AgentTypeCalsavoRow In dtAgentTypeCALSAVO
                        drAgentTypeCALSAVO.Description = TxtDesc.Text
                        drAgentTypeCALSAVO.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                        drAgentTypeCALSAVO.LastKeyInBy = CalteNia.SecurityManager.CurrentUser.qUserID
                    Next
                End If

                ' Reached only when validation passes; a failed validation leaves the form open
                ' and sends nothing.
                URServices.AgentService.UpdateAgentTypeCalsavo(dtAgentTypeCALSAVO)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        Catch ex As Exception
            ' True from the policy means rethrow; otherwise the error is swallowed and the form
            ' stays open.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub FormCALSAVOAccountCAT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If Not m_Code = "" Then
                TxtType.Enabled = False
                TxtType.Text = m_Code
                Dim dtGetAgentTypeCALSAVO As New CalteNia.RS_AgentService.dsAgent.AgentTypeCalsavoDataTable
                dtGetAgentTypeCALSAVO = URServices.AgentService.GetAgentTypebyAgentType(m_Code)
                ' If several rows match, the last row's description is the one shown.
                For Each drAgentTypeCALSAVO As CalteNia.RS_AgentService.dsAgent.AgentTypeCalsavoRow In dtGetAgentTypeCALSAVO
                    TxtDesc.Text = drAgentTypeCALSAVO.Description
                Next
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
