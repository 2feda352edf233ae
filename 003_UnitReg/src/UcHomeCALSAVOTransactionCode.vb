''' <summary>
''' Lists transaction code records in a grid and lets the user search, export, add, edit and delete
''' them. LoadGrid is the single path for filling the grid: it queries the utility service with the
''' current search box text and binds the resulting DataTable. Every action that changes or
''' refilters data calls LoadGrid afterwards, so the grid always reflects the current filter. Edit,
''' double-click and delete all read the qTrnCode column of the focused row, which is the record's
''' key. Each handler passes exceptions to the Enterprise Library "PresentationPolicy" and rethrows
''' only when that policy asks for it.
''' </summary>
Public Class UcHomeCALSAVOTransactionCode

    Private Sub LoadGrid()

        Try
            Dim lDt As New DataTable
            ' Unbinding first means that if the query throws, the grid is left empty rather than
            ' showing rows from an earlier search.
            Grid_Data.DataSource = Nothing


            ' The pipe-separated column names, the table name and the search box text go to the
            ' utility service, and the result replaces the empty table created above.
            lDt = CalteNia.URServices.UtilitiesService.GetALLColDT("qTrnCode|TrnDesc", "TransactionCodeCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)

            Grid_Data.DataSource = lDt

        Catch ex As Exception
            ' HandleException returns True when the policy wants the exception rethrown; otherwise
            ' it is swallowed here.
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
            Dim dialog As New SaveFileDialog()
            dialog.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            ' The dialog result is not checked; a cancelled dialog leaves FileName empty, and the
            ' check below skips the export.
            dialog.ShowDialog()

            If dialog.FileName <> "" Then
                Grid_Data.ExportToXls(dialog.FileName)
            End If

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try
            ' A negative handle means no data row is focused, so nothing happens.
            If GridView1.FocusedRowHandle > -1 Then
                Dim pCode As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qTrnCode")
                If MessageBox.Show("Confirm Delete " & pCode & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' The focused row is deleted by its qTrnCode value, and the grid is reloaded
                    ' so the row disappears.
                    CalteNia.URServices.UtilitiesService.DeleteTableRow("TransactionCodeCalsavo", "qTrnCode", pCode, "")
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
            Dim pForm As New FormCALSAVOTransactionCode()
            ' The form opens modally, so the grid reloads only after it closes. Dispose is needed
            ' because a form shown with ShowDialog is not disposed when it closes.
            pForm.ShowDialog()
            pForm.Dispose()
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
                Dim pForm As New FormCALSAVOTransactionCode()
                Dim pCode As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qTrnCode")
                ' The code is set before ShowDialog so the form opens on the selected record
                ' rather than as a new entry.
                pForm.setCode(pCode)

                pForm.ShowDialog()
                pForm.Dispose()
                LoadGrid()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then

                ' Double-clicking a row does the same as the Edit button.
                Dim pForm As New FormCALSAVOTransactionCode()
                Dim pCode As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qTrnCode")
                pForm.setCode(pCode)

                pForm.ShowDialog()
                pForm.Dispose()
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
        ' Pressing Enter in the search box runs the same search as the Search button.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            LoadGrid()
        End If
    End Sub
    Private Sub UcHomeCALSAVOTransactionCode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The first fill uses whatever text the search box holds when the control loads.
            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
