Imports CalteNia

''' <summary>
''' Header panel, logo and labels come from InitializeComponent; no handlers exist.
''' </summary>
Public Class UcHomeCALSAVOReport

    ''' <summary>
    ''' Clears DataSource before assigning the fresh list from GetReportList, so the grid rebinds
    ''' even if the same object comes back; every action that can change reports calls this
    ''' afterwards, and on error the grid stays empty.
    ''' </summary>
    Private Sub LoadGrid()
        Try
            Grid_Data.DataSource = Nothing
            Grid_Data.DataSource = URServices.GeneralService.GetReportList()
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub UcHomeCALSAVOReport_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadGrid()
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        LoadGrid()
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim dlgSave As New SaveFileDialog
            dlgSave.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            dlgSave.ShowDialog()
            ' ShowDialog's result is ignored; a cancelled new dialog leaves FileName empty, so
            ' this check is what skips the export.
            If dlgSave.FileName <> "" Then
                Grid_Data.ExportToXls(dlgSave.FileName)
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Try
            ' The wizard runs modally and is disposed, then the grid reloads whether or not
            ' anything was saved.
            Dim oForm As New FormWizard
            oForm.ShowDialog()
            oForm.Dispose()
            LoadGrid()
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    ''' <summary>The wizard opens on the focused report (FormWizard.AutoOpen once it has loaded).</summary>
    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click, Grid_Data.DoubleClick
        Try
            ' Negative handles mean no data row is focused, so the edit does nothing then.
            If GridView1.FocusedRowHandle > -1 Then
                Dim sRepID As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qRepID")
                Dim oForm As New FormWizard
                ' ShowDialog blocks until the wizard closes, so the report is opened from the
                ' Shown event instead, once the form is on screen.
                AddHandler oForm.Shown, Sub() oForm.AutoOpen(sRepID)
                oForm.ShowDialog()
                oForm.Dispose()
                LoadGrid()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim sRepID As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qRepID")
                If MessageBox.Show("Confirm Delete " & sRepID & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    ' Deletes the ReportWizardCalsavo row whose qRepID matches, only after the
                    ' user answers Yes, then refreshes the grid.
                    URServices.UtilitiesService.DeleteTableRow("ReportWizardCalsavo", "qRepID", sRepID, "")
                    LoadGrid()
                End If
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

End Class
