''' <summary>
''' Lets a user create a new agent commission category or edit the description of an existing one.
''' The caller passes a code through setCode before the form loads. An empty code means insert mode;
''' otherwise the load handler locks the code box and fills in the stored description. On save, new
''' codes are rejected if they already exist, and both paths stamp the current system time and user
''' before sending the table to the agent service and closing.
''' </summary>
Public Class FormCALSAVOAgentCommissionCategory
    ''' <summary>
    ''' Empty means insert mode; any other value is the key of the category being edited.
    ''' </summary>
    Dim m_Code As String = ""

    ''' <summary>
    ''' Must run before the form loads, because the load handler reads m_Code only once.
    ''' </summary>
    Public Sub setCode(v_sCode As String)
        Me.m_Code = v_sCode
    End Sub

    Private Sub FormCALSAVOCurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'When editing an existing Agent Commission Category, load its details
            If m_Code <> "" Then
                ' The key cannot be changed while editing; save looks up the row by m_Code, not by
                ' the text box.
                TxtCode.Enabled = False
                TxtCode.Text = m_Code
                Dim tbl As New CalteNia.RS_AgentService.dsAgent.AgentComCategoryCalsavoDataTable

                tbl = CalteNia.URServices.AgentService.GetAgentComCategorybyAgentComCat(m_Code)
                For Each tRow As CalteNia.RS_AgentService.dsAgent.AgentComCategoryCalsavoRow In tbl
                    ' If several rows come back, the last description wins; with none, the box
                    ' stays empty.
                    TxtDesc.Text = tRow.Description
                Next
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Dim tbl As CalteNia.RS_AgentService.dsAgent.AgentComCategoryCalsavoDataTable
        Dim tRow As CalteNia.RS_AgentService.dsAgent.AgentComCategoryCalsavoRow
        Try
            ' If validation fails, nothing is saved and the form stays open.
            If dvpData.Validate = True Then
                tbl = New CalteNia.RS_AgentService.dsAgent.AgentComCategoryCalsavoDataTable
                'Check whether Data exist when inserting new Data (m_Code = "")
                If m_Code = "" Then
                    tbl = CalteNia.URServices.AgentService.GetAgentComCategorybyAgentComCat(TxtCode.Text)
                    ' For example, a code that already returns one row shows the error and saves
                    ' nothing.
                    If tbl.Rows.Count >= 1 Then
                        MessageBox.Show(TxtCode.Text + " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    ' The row is added to the empty table returned by the lookup, so it is the
                    ' only row sent.
                    tRow = tbl.NewAgentComCategoryCalsavoRow
                    tRow.qAgentComCategory = TxtCode.Text
                    tRow.Description = TxtDesc.Text
                    tRow.LastKeyInDate = CalteNia.URServices.UtilitiesService.G_dtSysNow
                    tRow.LastKeyInBy = CalteNia.SecurityManager.CurrentUser.qUserID
                    tbl.Rows.Add(tRow)
                Else
                    tbl = CalteNia.URServices.AgentService.GetAgentComCategorybyAgentComCat(m_Code)
                    For Each tRow In tbl
                        tRow.Description = TxtDesc.Text
                        tRow.LastKeyInDate = CalteNia.URServices.UtilitiesService.G_dtSysNow
                        tRow.LastKeyInBy = CalteNia.SecurityManager.CurrentUser.qUserID
                    Next
                End If
                ' Both paths end here; the success message and close run only if this call does
                ' not throw.
                CalteNia.URServices.AgentService.UpdateAgentCommCat(tbl)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        Catch ex As Exception
            ' The rethrow happens only when the policy handler returns True.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
