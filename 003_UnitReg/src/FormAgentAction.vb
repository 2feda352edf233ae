' Shows an agent's ranking details in a read-only grid, highlights where the agent appears,
' previews a rank change and saves it. LoadAgentRank must be called first, since it sets the agent
' code that every other step uses. LoadGrid fills iRank from the grid rows. The combo box compares
' its choice with iRank, and Save writes that choice to the agent's stored records.
Imports DevExpress.XtraGrid
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia.URServices

Public Class FormAgentAction
    Dim sAgent As String
    ''' <summary>
    ''' Holds its default 0 when no row names the agent, and then every choice in the combo box is
    ''' reported as a demotion.
    ''' </summary>
    Dim iRank As Integer
    Public Sub LoadAgentRank(ByVal v_sAgent As String)
        sAgent = v_sAgent
        ' Adds to the label's current text, so each call appends the code again.
        LblAgentCode.Text = LblAgentCode.Text & " " & sAgent
        LoadGrid()
    End Sub

    Private Sub LoadGrid()
        Try
            Dim dt As New CalteNia.RS_AgentService.dsAgent.AgentRankingDetailsDataTable
            dt = AgentService.GetAgentRankingDetails(sAgent)
            GridControlAgentAction.DataSource = dt
            GridViewAgentAction.BestFitColumns()
            GridViewAgentAction.OptionsBehavior.Editable = False

            ' Find Rank 
            For Each dtr In dt.Rows
                ' Each row is tested on AgentCode before SubAgentCode, and the first matching row
                ' decides whether the agent or sub-agent rank is used.
                If dtr("AgentCode") = sAgent Then
                    iRank = dtr("AgentRank")
                    Exit For
                ElseIf dtr("SubAgentCode") = sAgent Then
                    iRank = dtr("SubAgentRank")
                    Exit For
                End If
            Next

            ConditionFormating()
        Catch ex As Exception
            ' The exception is rethrown only when the "PresentationPolicy" handler returns True.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub ConditionFormating()
        Dim csC As New DevExpress.XtraGrid.StyleFormatCondition()
        GridViewAgentAction.FormatConditions.Add(csC)
        csC.Column = GridViewAgentAction.Columns("AgentCode")
        csC.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        ' The expression compares the column with sAgent in quotes, so only cells equal to the
        ' loaded agent code get the colour.
        csC.Expression = "[AgentCode] = '" & sAgent & "'"
        csC.Appearance.BackColor = Color.Aquamarine

        Dim csC1 As New DevExpress.XtraGrid.StyleFormatCondition()
        GridViewAgentAction.FormatConditions.Add(csC1)
        csC1.Column = GridViewAgentAction.Columns("SubAgentCode")
        csC1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        csC1.Expression = "[SubAgentCode] ='" & sAgent & "'"
        csC1.Appearance.BackColor = Color.Aquamarine

    End Sub

    Private Sub ComboBoxEditRank_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEditRank.EditValueChanged
        Try
            ' The chosen rank is SelectedIndex + 1, and a smaller number counts as a promotion.
            ' With iRank 3, index 0 gives rank 1 (promoting), index 2 gives "NILL" and index 4
            ' gives rank 5 (demoting).
            If ComboBoxEditRank.SelectedIndex + 1 < iRank Then
                LabelControlMsg.Text = "Promoting Agent " & sAgent & " from Rank " & iRank & " to " & ComboBoxEditRank.SelectedIndex + 1
                LabelControlMsg.ForeColor = Color.Green
            ElseIf ComboBoxEditRank.SelectedIndex + 1 = iRank Then
                LabelControlMsg.Text = "NILL"
                LabelControlMsg.ForeColor = Color.Black
            Else
                LabelControlMsg.Text = "Demoting Agent " & sAgent & " from Rank " & iRank & " to " & ComboBoxEditRank.SelectedIndex + 1
                LabelControlMsg.ForeColor = Color.Red
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' The agent's stored rank becomes the chosen one (items "1" to "10").
            Dim dt As CalteNia.RS_AgentService.dsAgent.AgentCalsavoDataTable = AgentService.GetAgentbyAgentCode(sAgent)
            For Each dr As DataRow In dt.Rows
                ' Every row returned for the agent gets the same rank, user and time.
                dr("Rank") = ComboBoxEditRank.SelectedIndex + 1
                dr("LastKeyInBy") = CalteNia.SecurityManager.CurrentUser.qUserID
                dr("LastKeyInDate") = UtilitiesService.G_dtSysNow
            Next
            AgentService.UpdateAgentCalsavo(dt)
            MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The form closes only after the update call and the success message.
            Me.Close()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
