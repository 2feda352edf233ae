' Creates or edits a sub-agent type record from two text boxes. setCode must run before the form
' loads: an empty code means create, otherwise Load fills the boxes from the stored rows. Save
' builds a new row or updates the fetched rows, stamps them with system time and user, sends the
' table to AgentService, then closes.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Imports CalteNia.URServices
Imports CalteNia.RS_AgentService
Public Class FormCALSAVOSubAgentType

    ''' <summary>
    ''' An empty value selects create mode; any other value is the key of the record to edit.
    ''' </summary>
    Private m_Code As String = ""
    Public Sub setCode(ByVal v_sCode As String)
        Me.m_Code = v_sCode
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try

            Dim dtSubAgentTypeCalsavo As New dsAgent.SubAgentTypeCalsavoDataTable
            Dim drSubAgentTypeCalsavo As dsAgent.SubAgentTypeCalsavoRow

            ' When validation fails, nothing is saved and the form stays open.
            If dvpData.Validate = True Then

                If m_Code = "" Then
                    drSubAgentTypeCalsavo = dtSubAgentTypeCalsavo.NewSubAgentTypeCalsavoRow
                    drSubAgentTypeCalsavo.SubAgentType = TxtType.Text
                    drSubAgentTypeCalsavo.Description = TxtDesc.Text
                    drSubAgentTypeCalsavo.LastKeyInDate = UtilitiesService.G_dtSysNow()
                    drSubAgentTypeCalsavo.LastKeyInBy = SecurityManager.CurrentUser.qUserID

                    dtSubAgentTypeCalsavo.Rows.Add(drSubAgentTypeCalsavo)
                Else
                    ' Edit mode replaces the empty table with the fetched rows and leaves their
                    ' key unchanged.
                    dtSubAgentTypeCalsavo = AgentService.GetSubAgentTypebySubAgentType(m_Code)

                    For Each dr In dtSubAgentTypeCalsavo
                        dr.Description = TxtDesc.Text
                        dr.LastKeyInDate = UtilitiesService.G_dtSysNow()
                        dr.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    Next
                End If

                AgentService.UpdateSubAgentTypeCalsavo(dtSubAgentTypeCalsavo)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()

            End If
        Catch ex As Exception
            ' The policy decides whether to rethrow; otherwise the error is absorbed and the form
            ' stays open.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub FormCALSAVOSubAgentType_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If m_Code <> "" Then
                ' The key is locked because saving in edit mode never writes TxtType back.
                TxtType.Enabled = False
                TxtType.Text = m_Code

                Dim dtSubAgentTypeCalsavo As New dsAgent.SubAgentTypeCalsavoDataTable

                dtSubAgentTypeCalsavo = AgentService.GetSubAgentTypebySubAgentType(m_Code)

                ' If several rows match, the last row's description is shown.
                For Each dr In dtSubAgentTypeCalsavo
                    TxtDesc.Text = dr.Description
                Next
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
