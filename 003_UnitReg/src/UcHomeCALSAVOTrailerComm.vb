' A user control that lists trailer commission rows from the TrailerCommCalsavo table in a grid,
' filtered by the search box, and lets the user add, edit, delete and export them. LoadGrid is the
' only path that fills the grid, and every action that can change the table ends by calling it so
' the grid shows the stored data again. A row is keyed by four values from the focused grid row:
' fund commission category, agent commission category, Rank and EffectiveDate. Edit and
' double-click hand these to the dialog through setCode, while delete builds them into a filter.
Imports CalteNia
Imports DevExpress.XtraGrid
Public Class UcHomeCALSAVOTrailerComm

    Private Sub LoadGrid()
        Try
            Dim dtAgentComCalsavo As New DataTable

            ' Clearing the data source before the fetch means a failed fetch leaves the grid empty
            ' rather than showing stale rows.
            Grid_Data.DataSource = Nothing
            ' The search box text is passed through as typed, so the service applies the filter.
            dtAgentComCalsavo = URServices.UtilitiesService.GetALLColDT("qFundComCategory|qAgentComCategory", "TrailerCommCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)
            Grid_Data.DataSource = dtAgentComCalsavo

        Catch ex As Exception
            ' HandleException returns True when the policy asks for a rethrow, and the bare Throw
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

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim fldlg As New SaveFileDialog()
            fldlg.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            fldlg.ShowDialog()
            ' The dialog result is not checked; an empty FileName is what marks a cancelled
            ' dialog.
            If fldlg.FileName <> "" Then
                Grid_Data.ExportToXls(fldlg.FileName)
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try
            ' Negative row handles mean no focused data row, for example a group row, so there is
            ' nothing to delete.
            If GridView1.FocusedRowHandle > -1 Then
                Dim FundCommCat As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qFundComCategory")
                Dim AgentCommCat As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qAgentComCategory")
                Dim Rank As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("Rank")
                ' The date cell goes through CStr before CDate, so the parse follows the current
                ' culture.
                Dim EffectiveDate As Date = CDate(CStr(GridView1.GetFocusedRowCellValue("EffectiveDate")))
                If MessageBox.Show("Confirm Delete Effective Date: " & EffectiveDate.ToString("dd-MMM-yyyy") & " - Fund Comm. Category: " & FundCommCat & " - Agent Comm. Category: " & AgentCommCat & " - Rank: " & Rank & " ?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    ' The first key column is passed on its own, and the other three go into a
                    ' condition string. Single quotes are doubled so that values stay inside their
                    ' quoted literals. The date uses the invariant culture, which gives an English
                    ' three-letter month whatever the user's locale.
                    URServices.UtilitiesService.DeleteTableRow("TrailerCommCalsavo", "qFundComCategory", FundCommCat, "qAgentComCategory='" & Replace(AgentCommCat, "'", "''") & "' AND Rank='" & Replace(Rank, "'", "''") & "' AND EffectiveDate = '" & EffectiveDate.ToString("dd-MMM-yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'")
                    LoadGrid()
                End If
            End If

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Try
            ' With no setCode call, the dialog opens with no existing key.
            Dim FrmCalsavoTrailerComm As New FormCALSAVOTrailerComm
            FrmCalsavoTrailerComm.ShowDialog()
            ' Dispose is needed because a form shown with ShowDialog is not disposed when it
            ' closes.
            FrmCalsavoTrailerComm.Dispose()
            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            ' This is the same focused-row check as delete and double-click, written as an early
            ' exit.
            If GridView1.FocusedRowHandle < 0 Then Exit Sub
            Dim FrmCalsavoTrailerComm As New FormCALSAVOTrailerComm

            Dim FundCommCat As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qFundComCategory")
            Dim AgentCommCat As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qAgentComCategory")
            Dim Rank As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("Rank")
            Dim EffectiveDate As Date = CDate(CStr(GridView1.GetFocusedRowCellValue("EffectiveDate")))
            ' The key has to be set before ShowDialog, because the modal call does not return
            ' until the dialog closes.
            FrmCalsavoTrailerComm.setCode(FundCommCat, AgentCommCat, Rank, EffectiveDate)
            FrmCalsavoTrailerComm.ShowDialog()
            FrmCalsavoTrailerComm.Dispose()
            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking does the same work as the Edit button.
    ''' </summary>
    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim FrmCalsavoTrailerComm As New FormCALSAVOTrailerComm
                Dim FundCommCat As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qFundComCategory")
                Dim AgentCommCat As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qAgentComCategory")
                Dim Rank As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("Rank")
                Dim EffectiveDate As Date = CDate(CStr(GridView1.GetFocusedRowCellValue("EffectiveDate")))
                FrmCalsavoTrailerComm.setCode(FundCommCat, AgentCommCat, Rank, EffectiveDate)
                FrmCalsavoTrailerComm.ShowDialog()
                FrmCalsavoTrailerComm.Dispose()
                LoadGrid()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        LoadGrid()
    End Sub

    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        ' Chr(13) is the Enter key, so pressing Enter in the search box runs the search.
        If e.KeyChar = Chr(13) Then
            LoadGrid()
        End If
    End Sub

    ''' <summary>
    ''' On first load the grid is filled with the current search text.
    ''' </summary>
    Private Sub UcHomeCALSAVOTrailerCommissionType_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
