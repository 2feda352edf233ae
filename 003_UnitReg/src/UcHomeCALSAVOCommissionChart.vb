Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

''' <summary>
''' The commission chart: one commission rate per fund commission category, agent commission
''' category, account category and rank. The rates are edited in the grid and saved together;
''' Generate adds the rows the chart lacks for every category and rank.
''' </summary>
Public Class UcHomeCALSAVOCommissionChart

    ''' <summary>
    ''' The combos share one handler pair, told apart by name in LoadCmb. The fund category gets no
    ''' default, so List and Refresh stop at FundCatChosen until one is picked; agent and account
    ''' categories start at "ALL".
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        AddHandler CmbFundCommCat.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbAgentCommCat.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbAccountCat.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbFundCommCat.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbAgentCommCat.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbAccountCat.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        LoadCmb(CmbFundCommCat)
        LoadCmb(CmbAgentCommCat)
        LoadCmb(CmbAccountCat)
        CmbAgentCommCat.SetMyValue("ALL")
        CmbAccountCat.SetMyValue("ALL")
    End Sub

    ''' <summary>
    ''' Nothing, an empty string and "ALL" all mean no filter for that category.
    ''' </summary>
    Private Function IsAll(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit) As Boolean
        Return v_ObjCmb.EditValue Is Nothing OrElse CStr(v_ObjCmb.EditValue) = "" OrElse CStr(v_ObjCmb.EditValue) = "ALL"
    End Function

    ''' <summary>
    ''' The chart of the chosen fund category; an agent category narrows it, and within an agent
    ''' category an account category narrows it further.
    ''' </summary>
    Private Sub LoadGrid()
        Try
            Dim dt As RS_AgentService.dsAgent.CommChartCalsavoDataTable
            Grid_Data.DataSource = Nothing
            ' The agent category decides first, so with no agent category the account category is
            ' ignored even when set. E.g. fund F1, agent ALL, account X calls
            ' GetCommChartbyFundCat(F1); agent A with account ALL calls
            ' GetCommChartbyFundAgentCat(F1, A).
            If IsAll(CmbAgentCommCat) Then
                ' LoadGrid itself does not check the fund category; its callers run FundCatChosen
                ' first.
                dt = URServices.AgentService.GetCommChartbyFundCat(CmbFundCommCat.EditValue)
            ElseIf IsAll(CmbAccountCat) Then
                dt = URServices.AgentService.GetCommChartbyFundAgentCat(CmbFundCommCat.EditValue, CmbAgentCommCat.EditValue)
            Else
                dt = URServices.AgentService.GetCommChartbyComCatRank(CmbFundCommCat.EditValue, CmbAgentCommCat.EditValue, CmbAccountCat.EditValue)
            End If
            ' The typed table is bound as is, so grid edits change its rows and their states,
            ' which BtnSave reads back from Grid_Data.DataSource.
            Grid_Data.DataSource = dt
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>The chart is listed by fund category: without one the user is told to choose it.</summary>
    Private Function FundCatChosen() As Boolean
        If CmbFundCommCat.EditValue Is Nothing OrElse CStr(CmbFundCommCat.EditValue) = "" Then
            MessageBox.Show("Please select a Fund Commission Category.", "Commission Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The list source is chosen by the upper-cased control name, so a name not listed loads
    ''' nothing. v_sKey is the typed text, or empty for the full list.
    ''' </summary>
    Private Sub LoadCmb(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBFUNDCOMMCAT"
                    QuickCMBLoad("FUNDCOMMCAT", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CMBAGENTCOMMCAT"
                    QuickCMBLoad("AGENTCOMMCAT", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, True)
                Case "CMBACCOUNTCAT"
                    QuickCMBLoad("ACCOUNTCAT", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, True)
            End Select
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Only the dropdown button reloads the full list before the popup opens.
    ''' </summary>
    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
                LoadCmb(sender, "")
                sender.ShowPopup()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Typed text not in the list reloads the list filtered by it and reopens the popup.
    ''' </summary>
    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            If sender.Text IsNot Nothing Then
                LoadCmb(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub btnList_Click(sender As Object, e As EventArgs) Handles btnList.Click, BtnRefresh.Click
        Try
            If FundCatChosen() Then LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>Saves the rates changed in the grid, stamped with the user and the server's time.</summary>
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' Commits a rate still being typed, so it counts as a change.
            GridView1.PostEditor()
            Dim dt As RS_AgentService.dsAgent.CommChartCalsavoDataTable = TryCast(Grid_Data.DataSource, RS_AgentService.dsAgent.CommChartCalsavoDataTable)
            ' The cast gives Nothing when the grid was never listed or was cleared by a failed
            ' load; GetChanges gives Nothing when no row was added, changed or deleted.
            If dt Is Nothing OrElse dt.GetChanges() Is Nothing Then
                MessageBox.Show("No changes to save.", "Commission Chart", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            For Each dr As DataRow In dt.Rows
                ' Only modified rows are stamped. A deleted row's fields can't be written, so it
                ' must not reach the assignments, and added rows are sent as they are.
                If dr.RowState = DataRowState.Modified Then
                    dr("LastKeyInBy") = SecurityManager.CurrentUser.qUserID
                    dr("LastKeyInDate") = URServices.UtilitiesService.G_dtSysNow
                End If
            Next
            ' The whole table is passed, unchanged rows included.
            URServices.AgentService.UpdateCommChart(dt)
            MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Reloading re-reads the chart, so the grid shows what the server stored.
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>Adds the missing chart rows (rate 0) for all categories and ranks; stored rates stay.</summary>
    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        Try
            If MessageBox.Show("Confirm to GENERATE the missing Commission Chart rows for all categories and ranks?", "Generate", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' CreateAvailCommChart takes no arguments, so it runs over every category whatever
                ' the combos show.
                URServices.AgentService.CreateAvailCommChart()
                MessageBox.Show("Done!", "Generate Commission Chart", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' With no fund category chosen, this shows the choose-category message right after
                ' Done and leaves the grid as it was.
                If FundCatChosen() Then LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Exports the chart grid as shown; a cancelled dialog leaves FileName empty and writes
    ''' nothing.
    ''' </summary>
    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim FileDialog As New SaveFileDialog
            FileDialog.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            FileDialog.ShowDialog()
            If FileDialog.FileName <> "" Then
                Grid_Data.ExportToXls(FileDialog.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
