' Shows agent type records in a DevExpress grid and keeps the grid in step with the stored data
' through one shared routine, LoadGrid. Search, refresh, Enter in the search box and the control's
' load all rebuild the grid from the service using the current search text. Delete, new, edit and
' double-click work on the focused row's qAgentType value and then reload. Errors go through the
' PresentationPolicy exception policy, which decides whether each one is rethrown.
Imports DevExpress.XtraGrid
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

''' <summary>
''' Lists AgentTypeCalsavo rows and reloads the grid after every add, edit or delete.
''' </summary>
Public Class UCHomeCALSAVOAgentType

    Private Sub LoadGrid()
        Try
            Dim Tbl As New DataTable

            ' Unbinding first means a failed query leaves the grid empty instead of showing rows
            ' from the previous load.
            Grid_Data.DataSource = Nothing

            ' Asks for the qAgentType and Description columns of AgentTypeCalsavo and passes the
            ' search box text along, so every reload reflects what is typed there.
            Tbl = URServices.UtilitiesService.GetALLColDT("qAgentType|Description", "AgentTypeCalsavo", TxtSearch.Text, vbNullString, vbNullString, vbNullString)
            Grid_Data.DataSource = Tbl

        Catch ex As Exception
            ' HandleException returns True when the policy is set to rethrow, and the bare Throw
            ' keeps the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnRefresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnRefresh.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim SF As New SaveFileDialog
            SF.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            SF.ShowDialog()

            ' The dialog result is ignored, but a cancelled dialog leaves FileName empty, and that
            ' skips the export.
            If SF.FileName <> "" Then
                Grid_Data.ExportToXls(SF.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try
            ' DevExpress gives group rows and invalid positions negative handles, so only real
            ' data rows pass this check.
            If GridView1.FocusedRowHandle > -1 Then
                Dim Code As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qAgentType")

                If MessageBox.Show("Confirm Delete " & Code & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' Deletes by the qAgentType value, the same key column the grid row was read
                    ' from.
                    URServices.UtilitiesService.DeleteTableRow("AgentTypeCalsavo", "qAgentType", Code, "")

                    LoadGrid()
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Try
            Dim Frm As New FormCALSAVOAgentType
            ' A form shown with ShowDialog is not disposed when it closes, so Dispose is called
            ' explicitly. The grid then reloads whichever button closed the form.
            Frm.ShowDialog()
            Frm.Dispose()

            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim Frm As New FormCALSAVOAgentType
                Dim Code As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qAgentType")
                ' The key is handed over before ShowDialog, so the form already has it when it
                ' opens.
                Frm.setCode(Code)
                Frm.ShowDialog()
                Frm.Dispose()

                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            ' Follows the same path as the Edit button, so double-clicking a row opens it for
            ' editing.
            If GridView1.FocusedRowHandle > -1 Then
                Dim Frm As New FormCALSAVOAgentType
                Dim Code As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qAgentType")
                Frm.setCode(Code)
                Frm.ShowDialog()
                Frm.Dispose()

                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        Try
            ' Enter arrives as character 13, which lets the search run without clicking the
            ' button.
            If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub UCHomeCALSAVOAgentType_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' There is no Try here because LoadGrid already applies the exception policy, so only the
        ' errors it rethrows reach the caller.
        LoadGrid()
    End Sub
End Class
