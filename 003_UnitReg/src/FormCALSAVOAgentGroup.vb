' Lets a user add a new agent group or change the description of an existing one, through the
' agent service. The caller picks the mode by calling setCode before the form loads: an empty code
' means add, and any other code means edit that group. In edit mode, loading fills and locks the
' code box and shows the stored description. Saving checks whether the code exists, then either
' inserts one row or rewrites the fetched rows, and closes the form once validation passes.
Imports ValmeLor
Imports DevExpress.Utils
Imports CalteNia
Imports CalteNia.URServices
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Public Class FormCALSAVOAgentGroup

#Region "Variable Declaration"
    ''' <summary>
    ''' Empty means add mode; otherwise it holds the group code being edited. Load and Save both
    ''' read it, so setCode must run before the form is shown.
    ''' </summary>
    Dim m_Code As String = ""

    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

#End Region

#Region "Form"
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try

            ' If the validation provider rejects the inputs, nothing is saved and the form stays
            ' open.
            If dvpAgentGroupCode.Validate = True Then
                If m_Code = "" Then

                    ' In add mode, a row is inserted only when no row exists yet for the typed
                    ' code.
                    If AgentGroupValidation(TxtAgentGroupCode.Text) = False Then
                        Dim dt As New RS_AgentService.dsAgent.AgentGroupCalsavoDataTable
                        Dim dr As RS_AgentService.dsAgent.AgentGroupCalsavoRow
                        dr = dt.NewAgentGroupCalsavoRow
                        dr.qAgentGroupCode = TxtAgentGroupCode.Text
                        dr.Description = TxtDesc.Text
                        dt.Rows.Add(dr)

                        AgentService.UpdateAgentGroupCalsavo(dt)

                        MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)

                        Close()
                    Else
                        MessageBox.Show("Agent Group Code already exists in the system. Please click Edit button to edit existing Agent Group Code.", "Data exists", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                        Close()
                    End If
                Else
                    ' In edit mode the code box holds m_Code, set and locked in Load, so this
                    ' confirms the group still exists.
                    If AgentGroupValidation(TxtAgentGroupCode.Text) = True Then

                        Dim dtUpdate As New RS_AgentService.dsAgent.AgentGroupCalsavoDataTable
                        dtUpdate = AgentService.GetAgentGroupByAgentGrpCode(m_Code)

                        ' Every row returned for the code gets the new description.
                        For Each drupdate As RS_AgentService.dsAgent.AgentGroupCalsavoRow In dtUpdate
                            drupdate.Description = TxtDesc.Text
                        Next

                        AgentService.UpdateAgentGroupCalsavo(dtUpdate)
                        MessageBox.Show("Edit Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)

                        Close()
                    Else
                        MessageBox.Show("Agent Group Code is not in the system, please refresh the data.", "Data not found", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                        Close()
                    End If
                End If
            End If

        Catch ex As Exception
            ' Rethrows only when the policy asks for it; otherwise the error counts as handled and
            ' the form stays open.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try
    End Sub

    Private Sub FormCALSAVOAgentGroup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If m_Code <> "" Then
                TxtAgentGroupCode.Enabled = False
                TxtAgentGroupCode.Text = m_Code
                Dim dt As New RS_AgentService.dsAgent.AgentGroupCalsavoDataTable
                dt = AgentService.GetAgentGroupByAgentGrpCode(m_Code)
                ' If several rows match, the last row's description is the one shown.
                For Each dr As RS_AgentService.dsAgent.AgentGroupCalsavoRow In dt
                    TxtDesc.Text = dr.Description
                Next
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try

    End Sub
#End Region


#Region "Function"
    Private Function AgentGroupValidation(ByVal v_sAgentGroupCode As String) As Boolean
        Dim bResult As Boolean

        Dim strAgentGroup As String = v_sAgentGroupCode
        Dim dt As New RS_AgentService.dsAgent.AgentGroupCalsavoDataTable
        dt = AgentService.GetAgentGroupByAgentGrpCode(strAgentGroup)
        ' The result is True if at least one row exists for the code. Save reads True as a
        ' duplicate in add mode and as found in edit mode.
        If dt.Rows.Count > 0 Then
            bResult = True
        Else
            bResult = False
        End If

        Return bResult

    End Function
#End Region

End Class
