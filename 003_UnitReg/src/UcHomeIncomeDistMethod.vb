' A user control lists income distribution method records keyed by account code and fund code,
' filtered by the search box text, and lets the user add, edit, delete and export them. LoadGrid
' is the single path that fills the grid, and New, Edit, double-click and Delete each call it
' again once their work is done. Edit and double-click pass the focused row's two keys to the
' editor form through setCode before showing it modally. Delete fetches the matching rows from the
' transaction service, marks them deleted and sends the table back for update. Handled errors go
' to the "PresentationPolicy" exception policy, which decides whether to rethrow.
Imports CalteNia
Imports CalteNia.RS_TransactionService.dsTransaction

Public Class UcHomeIncomeDistMethod

    Private Sub LoadGrid()
        Try
            Dim oTable As New DataTable
            ' Clearing the source first means that if the service call throws, the grid stays
            ' empty instead of showing stale rows.
            Grid_Data.DataSource = Nothing

            ' The pipe-joined names match the columns that Edit, double-click and Delete read from
            ' the focused row, and the search box text is passed through as entered.
            oTable = CalteNia.URServices.UtilitiesService.GetALLColDT("qAccountCode|qFundCode", "IncomeDistMethodCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)

            Grid_Data.DataSource = oTable

        Catch ex As Exception

            ' HandleException returns True when the policy asks for a rethrow, and a bare Throw
            ' keeps the original stack trace.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        Try
            LoadGrid()

        Catch ex As Exception

            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Try
            Dim sScreen As New FormCalsavoIncomeDistMethod
            sScreen.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
            sScreen.Dispose()
            ' The grid reloads whether the user saved or cancelled.
            LoadGrid()

        Catch ex As Exception

            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            ' A negative handle means no data row is focused, for example when the grid is empty.
            If GridView1.FocusedRowHandle < 0 Then Exit Sub
            Dim x As New FormCalsavoIncomeDistMethod
            Dim sAccountCode, sFundCode As String

            sAccountCode = GridView1.GetFocusedRowCellValue("qAccountCode")
            sFundCode = GridView1.GetFocusedRowCellValue("qFundCode")

            ' The keys must be set before ShowDialog so the form opens on that record.
            x.setCode(sAccountCode, sFundCode)

            x.ShowDialog()
            x.Dispose()
            LoadGrid()

        Catch ex As Exception

            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim saveFile As New SaveFileDialog
            saveFile.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            saveFile.ShowDialog()

            ' Cancelling the dialog leaves FileName empty, so nothing is exported.
            If saveFile.FileName <> "" Then
                Grid_Data.ExportToXls(saveFile.FileName)
            End If
            Exit Sub


        Catch ex As Exception

            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw

        End Try
    End Sub

    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            ' Same guard as Edit, written as greater than -1.
            If GridView1.FocusedRowHandle > -1 Then
                Dim x As New FormCalsavoIncomeDistMethod
                Dim sAccountCode, sFundCode As String

                sAccountCode = GridView1.GetFocusedRowCellValue("qAccountCode")
                sFundCode = GridView1.GetFocusedRowCellValue("qFundCode")

                x.setCode(sAccountCode, sFundCode)

                x.ShowDialog()
                x.Dispose()
                LoadGrid()
            End If

        Catch ex As Exception

            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        ' Pressing Enter in the search box runs the same reload as the search button.
        If e.KeyChar = ChrW(Keys.Enter) Then
            LoadGrid()
        End If
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            LoadGrid()

        Catch ex As Exception

            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try

            If GridView1.FocusedRowHandle > -1 Then

                Dim sAccountCode, sFundCode As String

                sAccountCode = GridView1.GetFocusedRowCellValue("qAccountCode")
                sFundCode = GridView1.GetFocusedRowCellValue("qFundCode")

                If MessageBox.Show("Confirm Delete Distribution Method for " + sAccountCode + " and " + sFundCode + " ?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                    Dim oDS As New IncomeDistMethodCalsavoDataTable

                    ' Every row returned for the two keys is deleted, not only the one shown.
                    oDS = URServices.TransactionService.GetIncomeDistMethod(sAccountCode, sFundCode)

                    For Each row As IncomeDistMethodCalsavoRow In oDS
                        ' Delete marks each fetched row as Deleted rather than removing it, so the
                        ' update call below can send those rows as deletions.
                        row.Delete()
                    Next

                    URServices.TransactionService.UpdateIncomeDisMethod(oDS)

                    LoadGrid()

                End If
            End If

        Catch ex As Exception

            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub UcHomeIncomeDistMethod_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Fills the grid once when the control first loads.
            LoadGrid()

        Catch ex As Exception

            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
