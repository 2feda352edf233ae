' Lists the rows of the PlanCalsavo table in a grid and lets the user search, export, add, edit
' and delete them. The search box, the Search and Refresh buttons, the Enter key and the first
' load all go through LoadGrid, which refills the grid from the search text. Delete, edit and
' double-click act on the focused grid row and read its qPlanCode key. Adding and editing open
' FormCALSAVOPlan as a modal dialog and reload the grid once it closes.
Imports CalteNia

Public Class UcHomeCALSAVOPlan

    ''' <summary>
    ''' Rebuilds the grid from the service on each call, using the current search text, so any
    ''' caller sees the saved state rather than a cached one.
    ''' </summary>
    Private Sub LoadGrid()
        Try
            Dim oDt As New DataTable
            ' Clearing the source first means that if the fetch throws, the grid is left empty
            ' instead of showing stale rows.
            Grid_Data.DataSource = Nothing

            ' The pipe-separated list names the two columns shown, and qPlanCode is the column
            ' that the delete and edit handlers read back from the focused row.
            oDt = URServices.UtilitiesService.GetALLColDT("qPlanCode|Description", "PlanCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)
            Grid_Data.DataSource = oDt
        Catch ex As Exception
            ' HandleException returns True when the PresentationPolicy asks for a rethrow, and a
            ' bare Throw keeps the original stack trace; otherwise the error is absorbed here.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim dlgSave As New SaveFileDialog
            dlgSave.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            ' The dialog result is not checked, but on Cancel a fresh dialog's FileName stays
            ' empty, so the test below skips the export.
            dlgSave.ShowDialog()

            If dlgSave.FileName <> "" Then
                Grid_Data.ExportToXls(dlgSave.FileName)
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try
            ' Group rows and special rows have negative handles, so this only lets a real data row
            ' through.
            If GridView1.FocusedRowHandle > -1 Then

                Dim szCode As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qPlanCode")

                If MessageBox.Show("Confirm Delete " & szCode & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    ' The row is removed by its key value; the grid is reloaded only after a Yes,
                    ' so a No leaves everything untouched.
                    URServices.UtilitiesService.DeleteTableRow("PlanCalsavo", "qPlanCode", szCode, "")

                    LoadGrid()
                End If
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Try
            Dim oForm As New FormCALSAVOPlan
            oForm.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here
            ' before the grid is reloaded.
            oForm.Dispose()

            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim oForm As New FormCALSAVOPlan

                Dim szPlanCode As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qPlanCode")
                ' The code must be set before ShowDialog so the form opens on the chosen plan
                ' rather than as a new one.
                oForm.setCode(szPlanCode)

                oForm.ShowDialog()
                oForm.Dispose()

                LoadGrid()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the Edit button, so either gesture edits the focused row.
    ''' </summary>
    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim oForm As New FormCALSAVOPlan

                Dim szPlanCode As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qPlanCode")
                oForm.setCode(szPlanCode)

                oForm.ShowDialog()
                oForm.Dispose()

                LoadGrid()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        ' Only the Enter key triggers a search; other keystrokes just edit the text.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            LoadGrid()
        End If
    End Sub

    Private Sub UcHomeCALSAVOPlan_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
