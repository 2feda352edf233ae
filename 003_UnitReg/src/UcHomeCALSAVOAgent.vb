' A user control that lists agent records in a DevExpress grid, filtered by the search box text,
' and lets the user export, add, edit, duplicate, delete or open rank actions for the focused row.
' The focused row's qAgentCode value is the key passed to the modal forms and to the agent
' service. After a form closes or a delete is confirmed, LoadGrid runs again so the grid shows the
' current data. Most handlers send exceptions through the "PresentationPolicy" exception policy
' and rethrow only when the policy returns True.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Public Class UcHomeCALSAVOAgent

    Private Sub LoadGrid()
        Try
            Dim dt As New DataTable

            ' Clearing the binding first means that if the query below throws, the grid stays
            ' empty rather than showing the previous results.
            Grid_Data.DataSource = Nothing
            ' The requested columns include qAgentCode, which every row handler below reads, so
            ' that column must stay in this list.
            dt = URServices.UtilitiesService.GetALLColDT("qAgentCode|AgentName|qCompanyID", "AgentCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)

            Grid_Data.DataSource = dt

        Catch ex As Exception
            ' HandleException returns True when the policy wants the exception rethrown; otherwise
            ' it is absorbed here.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim ofs As New SaveFileDialog

            ofs.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            ofs.ShowDialog()
            ' Cancelling the dialog leaves FileName empty, so nothing is exported.
            If ofs.FileName <> "" Then
                Grid_Data.ExportToXls(ofs.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try
            Dim aFocusIndex As Integer = GridView1.FocusedRowHandle
            ' FocusedRowHandle is negative when no data row is focused, for example when the grid
            ' is empty, so the delete is skipped.
            If aFocusIndex > -1 Then
                Dim aCode As String = CStr(GridView1.GetDataRow(aFocusIndex).Item("qAgentCode"))
                If MessageBox.Show("Confirm Delete " & aCode & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    URServices.AgentService.DeleteAgentSdfbyAgentCode(aCode)
                    ' The reload only runs after the user answers Yes.
                    LoadGrid()
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Try
            Using frm As New FormCALSAVOAgent

                frm.ShowDialog()
            End Using
            ' The grid reloads however the form was closed, whether or not anything was saved.
            LoadGrid()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            If GridView1.FocusedRowHandle < 0 Then Exit Sub
            Using frm As New FormCALSAVOAgent
                Dim aCode As String = CStr(GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qAgentCode"))
                frm.setCode(aCode)
                frm.ShowDialog()
            End Using
            LoadGrid()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnDuplicate_Click(sender As Object, e As EventArgs) Handles BtnDuplicate.Click
        Try
            If GridView1.FocusedRowHandle < 0 Then Exit Sub
            Using frm As New FormCALSAVOAgent
                Dim aCode As String = CStr(GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qAgentCode"))
                frm.setCode(aCode)
                ' Unlike an edit, this also passes the mode "Dup" along with the focused row's
                ' code.
                frm.setMode("Dup")
                frm.ShowDialog()
            End Using
            LoadGrid()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Using frm As New FormCALSAVOAgent
                    Dim aCode As String = CStr(GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qAgentCode"))
                    frm.setCode(aCode)
                    frm.ShowDialog()
                End Using
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        ' Chr(13) is the Enter key, so pressing Enter in the search box runs the same query as the
        ' search button.
        If e.KeyChar = Chr(13) Then
            LoadGrid()
        End If
    End Sub

    Private Sub RBtnEditChange_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RBtnEditChange.ButtonClick
        Try
            Using frm As New FormAgentAction
                ' Exit Sub inside the Using block still disposes the form, and in that case the
                ' grid is not reloaded.
                If Me.GridView1.DataSource Is Nothing Then Exit Sub
                ' The code is read from the focused row's cell directly, without first checking
                ' FocusedRowHandle.
                frm.LoadAgentRank(CStr(GridView1.GetFocusedRowCellValue("qAgentCode")))
                frm.ShowDialog()
            End Using
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub UcHomeCALSAVOAgent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The first load filters by whatever text the search box holds when the control loads.
        LoadGrid()
    End Sub
End Class
