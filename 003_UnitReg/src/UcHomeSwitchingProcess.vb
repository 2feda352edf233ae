' Shows rows fetched for the global business date in a grid and runs the fund switching process on
' demand. The grid reloads on load, on Refresh and after each process attempt; warnings returned
' by the process fill a list that is cleared at the start of each run.
Imports CalteNia

Public Class UcHomeSwitchingProcess

    Private Sub LoadGrid()
        Try
            Dim dt As New DataTable

            Grid_Data.DataSource = Nothing
            ' Passes the fixed code "A" and g_dtBizDate.
            dt = URServices.TransactionService.GetSwitchpadby2AccDaten2Status("A", g_dtBizDate)
            Grid_Data.DataSource = dt
            GridView1.BestFitColumns()
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub UcHomeSwitchingProcess_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            LoadGrid()
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub BtnProcess_Click(sender As Object, e As EventArgs) Handles BtnProcess.Click
        Try
            Dim msg As String = ""
            ListWarning.Items.Clear()
            If Not URServices.ProcessService.FundSwitchProcess(msg) Then
                MessageBox.Show("Switching Process Failed!", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' Warnings are read from msg after the call and split on semicolons, one list
                ' entry each; an empty msg adds nothing.
                If msg <> "" Then
                    Dim m() As String = msg.Split(";"c)
                    For Each item As String In m
                        ListWarning.Items.Add(item.ToString)
                    Next
                End If
                MessageBox.Show("Process Done.", "Booking Process Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Reloads whether the process succeeded or failed.
            LoadGrid()
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ' No Try is needed here because LoadGrid handles its own exceptions.
        LoadGrid()
    End Sub
End Class
