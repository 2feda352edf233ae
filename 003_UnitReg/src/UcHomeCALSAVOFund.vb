' Shows a searchable grid of fund records and opens a FormCALSAVOFund dialog to create, edit or
' duplicate the focused record. LoadGrid is the one path that fills the grid: it fetches a
' DataTable for the search text and binds it. It runs on load, on search, on refresh, on Enter in
' the search box, and after each dialog closes, so changes made in the dialog appear. Every
' handler except the key press and load handlers routes exceptions through "PresentationPolicy",
' rethrowing only when that policy says so.
Imports System.Data.SqlClient
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Public Class UcHomeCALSAVOFund

    Private Sub LoadGrid()
        Try
            Dim objDT As New DataTable

            ' If the fetch below throws, the grid is left empty rather than still showing rows
            ' from an earlier search.
            Grid_Data.DataSource = Nothing
            ' qFundCode must stay in this pipe-separated column list, because the edit, duplicate
            ' and double-click handlers read it from the focused row.
            objDT = URServices.UtilitiesService.GetALLColDT("qFundCode|FundName|qCompanyID", "FundCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)
            Grid_Data.DataSource = objDT

        Catch ex As Exception
            ' HandleException returns True when the policy asks for the exception to be rethrown;
            ' otherwise it is swallowed here.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        Try
            Call LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim SaveFD As New SaveFileDialog
            SaveFD.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            SaveFD.ShowDialog()
            ' The dialog result is ignored, so the empty file name left by cancelling is what
            ' skips the export.
            If SaveFD.FileName = "" Then
            Else
                Grid_Data.ExportToXls(SaveFD.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Try

            Dim screen As New FormCALSAVOFund
            screen.ShowDialog()
            screen.Dispose()
            Call LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            ' A negative FocusedRowHandle means no data row is focused, so there is no fund code
            ' to read.
            If GridView1.FocusedRowHandle < 0 Then Exit Sub
            Dim screen As New FormCALSAVOFund
            Dim FundCode As String = ""
            FundCode = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qFundCode")

            ' The code is set before ShowDialog, so the form knows which record to open.
            screen.setCode(FundCode)
            screen.ShowDialog()
            screen.Dispose()
            Call LoadGrid()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnDuplicate_Click(sender As Object, e As EventArgs) Handles BtnDuplicate.Click
        Try
            If GridView1.FocusedRowHandle < 0 Then Exit Sub
            Dim screen As New FormCALSAVOFund
            Dim FundCode As String = ""
            FundCode = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qFundCode")

            screen.setCode(FundCode)
            ' Passing the existing code together with "Dup" mode asks the form to start from that
            ' record.
            screen.setMode("Dup")
            screen.ShowDialog()
            screen.Dispose()
            Call LoadGrid()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try

            ' This is the same focused-row check as the edit button's, written as greater than -1.
            If GridView1.FocusedRowHandle > -1 Then

                Dim screen As New FormCALSAVOFund
                Dim FundCode As String = ""
                FundCode = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qFundCode")

                screen.setCode(FundCode)
                screen.ShowDialog()
                screen.Dispose()
                Call LoadGrid()
            End If


        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            Call LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub TxtSearch_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtSearch.KeyPress
        ' Only Enter starts a search. Other keys go through to the text box unchanged.
        If e.KeyChar = ChrW(Keys.Enter) Then
            Call LoadGrid()
        End If
    End Sub

    Private Sub UcHomeCALSAVOFund_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadGrid()
    End Sub
End Class
