' Runs the month-end script sequence from a date picker and a start button. RefreshStatus shows
' the business and last close dates and limits the picker range. Each picker change calls
' LoadScripts, which refills the shared DT and marks rows done or pending. BtnStart_Click checks
' the global closing state, may restart the sequence for a new close date, then runs each row from
' the current sequence onward. It walks whatever rows the last LoadScripts left in DT.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Public Class UcHomeMonthEndBatchProcess
    Private DT As New DataTable
    Private sRootID As String
    Private dtLstCloseDate As Date
    Private dtNextDay As Date
    ''' <summary>
    ''' A current close sequence equal to this value means the last month-end run finished all its
    ''' scripts.
    ''' </summary>
    Private iEndSeq As Integer = URServices.UtilitiesService.GetDesc("Sequence", "ProcessSequenceCalsavo", "qScriptID", "EomComplete", "")
    Public Sub RefreshStatus()
        dtLstCloseDate = URServices.UtilitiesService.GetLastMthCloseDate(g_dtBizDate)
        dtNextDay = URServices.UtilitiesService.GetWeekDay(dtLstCloseDate, 1, False)
        LblBizDate.Text = g_dtBizDate
        LblCloseDate.Text = dtLstCloseDate
        dtEndOfMonth.Properties.MaxValue = g_dtBizDate
        ' The lower bound is the earlier of the business date and the date GetWeekDay derives from
        ' the last close, so MinValue never exceeds MaxValue.
        dtEndOfMonth.Properties.MinValue = IIf(dtNextDay > g_dtBizDate, g_dtBizDate, dtNextDay)
    End Sub
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        dtEndOfMonth.EditValue = g_dtLstBizDate
        ' Add any initialization after the InitializeComponent() call.
        RefreshStatus()

    End Sub
    Private Sub LoadScripts()

        MainModule.UpdateGlobalVariable()
        PBarBatch.Position = Convert.ToInt32(Math.Round(0, 0))
        LblPercent.Text = Math.Round(0, 0) & " %"
        LblMsg.Text = "Process"

        DT = URServices.UtilitiesService.GetProcessSequecebyRootScript("EOM")
        DT.DefaultView.Sort = "Sequence"
        ' The sort applies only to DefaultView, so this drops the last row in the table's own
        ' order, which is then neither shown nor run.
        DT.Rows.RemoveAt(DT.Rows.Count - 1)
        DT.Columns.Add("col_Status").DefaultValue = False
        DT.Columns.Add("col_Message")

        For Each dr In DT.Rows
            ' If the last run finished and another date is chosen, a new run is due and every row
            ' is pending. Otherwise rows below the current sequence count as done, e.g. with
            ' sequence 4, rows 1 to 3 show 100%.
            Select Case g_CurrCloseSequence = iEndSeq And dtEndOfMonth.EditValue <> g_CurrCloseDate
                Case True
                    dr("Col_Status") = 0
                    dr("col_Message") = "Pending"
                Case Else
                    Select Case dr("Sequence") < g_CurrCloseSequence
                        Case True
                            dr("Col_Status") = 100
                            dr("col_Message") = "100% Completed"
                        Case Else
                            dr("Col_Status") = 0
                            dr("col_Message") = "Pending"
                    End Select
            End Select
        Next
        Grid_Data.DataSource = DT

    End Sub

    Private Sub BtnStart_Click(sender As Object, e As EventArgs) Handles BtnStart.Click
        Try
            Dim dsd As New CalteNia.RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoDataTable
            dsd = URServices.UtilitiesService.GlobalData
            Dim iCurrCloseSequence As Integer = dsd(0).CurrCloseSequence
            Dim dtCurrCloseDate As Date = URServices.UtilitiesService.GetWeekDay(dsd(0).CloseDate, 0, False)
            Dim dtBizDate As Date = dsd(0).BizDate
            Dim bEODLock As Boolean = dsd(0).EODLock

            'check End of Day complete?
            If iCurrCloseSequence = iEndSeq And dtEndOfMonth.EditValue = dtBizDate And Not bEODLock Then
                ' Stops the run when the last run finished, the chosen date is the business date,
                ' and the end-of-day lock is not set.
                MessageBox.Show(dtBizDate.ToString("dd-MMM-yyyy") & " End of Day not Complete! Please complete it before run the End of Month Processes for " & dtBizDate.ToString("dd-MMM-yyyy") & "!", "End of Month Process Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            'check Prev EOM complete
            If dtCurrCloseDate < dtEndOfMonth.EditValue And iCurrCloseSequence = iEndSeq Then
                ' A finished run for an earlier close date starts a new one. The global close date
                ' moves to the chosen date and the sequence resets to 1, so every row is run
                ' again.
                URServices.UtilitiesService.UpdateEOMGloablData(dtEndOfMonth.EditValue, 1)
                iCurrCloseSequence = 1
                dtCurrCloseDate = dtEndOfMonth.EditValue
            End If
            ' A run stopped partway for another date must be finished before a new date can start.
            If iCurrCloseSequence <> iEndSeq And dtCurrCloseDate <> dtEndOfMonth.EditValue Then
                MessageBox.Show(dtCurrCloseDate.ToString("dd-MMM-yyyy") & " closing not complete! Please complete all the End of Month Processes for " & dtCurrCloseDate.ToString("dd-MMM-yyyy") & "!", "End of Month Process Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim sMsg As String = ""
            ListWarning.Items.Clear()
            Dim dtPrevCloseDate As Date = URServices.UtilitiesService.GetLastMthCloseDate(dtCurrCloseDate)
            For Each dr In DT.Rows
                ' Rows below the current sequence already ran, so the batch resumes there. Rows
                ' are visited in table order, not by Sequence.
                If dr("Sequence") >= iCurrCloseSequence Then
                    URServices.ProcessService.MonthEndExecution(dr("qScriptID"), dr("Sequence"), dtEndOfMonth.EditValue, dtPrevCloseDate, sMsg)

                    If sMsg <> "" Then
                        ' Each semicolon-separated part of a script's message becomes one warning
                        ' line.
                        Dim arrVal() As String = sMsg.Split(";")
                        For Each Val As String In arrVal
                            ListWarning.Items.Add(Val.ToString)
                        Next
                    End If

                    dr("Col_Status") = 100
                    dr("Col_Message") = "100% Completed"

                End If
            Next
            MsgBox("Month End Batch Process Completed", MsgBoxStyle.Information, "Month End Process Completed")
            ' Only the date labels and picker bounds refresh. The grid keeps the statuses set in
            ' the loop.
            RefreshStatus()

        Catch ex As Exception
            ' The policy decides whether the exception is rethrown after handling.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub dtEndOfMonth_EditValueChanged(sender As Object, e As EventArgs) Handles dtEndOfMonth.EditValueChanged
        Try
            LoadScripts()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
