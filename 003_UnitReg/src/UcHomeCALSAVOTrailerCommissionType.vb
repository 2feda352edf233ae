' Lists trailer commission types from the TrailerComTypeCalsavo table in a DevExpress grid, and
' lets the user search, export, add, edit and delete them. LoadGrid is the one path that refetches
' rows through URServices, filtered by the search box text, and every action that can change or
' filter the data ends by calling it. Add and edit both open FormCALSAVOTrailerCommissionType
' modally, and edit first passes the focused row's qTrailerComType code through setCode.
' Exceptions go to the Enterprise Library "PresentationPolicy", which decides whether they are
' rethrown.
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Public Class UcHomeCALSAVOTrailerCommissionType
    Private Sub LoadGrid()
        Try
            Dim dt As New DataTable
            ' Clearing the data source first means that if the fetch throws, the grid is left
            ' empty rather than showing stale rows.
            Grid_Data.DataSource = Nothing
            ' The search box text is passed on every call, so refresh, the reload after an edit
            ' and the Enter key all keep the current filter.
            dt = URServices.UtilitiesService.GetALLColDT("qTrailerComType|Description", "TrailerComTypeCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)
            Grid_Data.DataSource = dt

        Catch ex As Exception
            ' HandleException returns True when the policy wants the exception to propagate. Throw
            ' then rethrows it with its original stack, and the calling handler applies the same
            ' policy to it again.
            Dim rethrow As Boolean = ExceptionPolicy.HandleException(ex, "PresentationPolicy")
            If (rethrow) Then
                Throw
            End If
        End Try

    End Sub

    Private Sub BtnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles BtnRefresh.Click
        Try

            Call LoadGrid()

        Catch ex As Exception
            Dim rethrow As Boolean = ExceptionPolicy.HandleException(ex, "PresentationPolicy")
            If (rethrow) Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As System.Object, e As System.EventArgs) Handles BtnExcel.Click
        Try
            Dim Ofile As New SaveFileDialog
            Dim OKay As DialogResult
            Ofile.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            OKay = Ofile.ShowDialog()
            ' Cancelling the dialog leaves FileName empty, so nothing is exported. The file is
            ' written in the .xls format.
            If Ofile.FileName <> "" Then
                Grid_Data.ExportToXls(Ofile.FileName)
            End If

        Catch ex As Exception
            Dim rethrow As Boolean = ExceptionPolicy.HandleException(ex, "PresentationPolicy")
            If (rethrow) Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As System.Object, e As System.EventArgs) Handles BtnDelete.Click
        Try
            Dim Code As String
            Dim Response As Integer

            ' A negative row handle means no data row is focused, as with an empty grid, so
            ' nothing is deleted.
            If (GridView1.FocusedRowHandle > -1) Then

                ' The qTrailerComType value is the key used both in the confirmation text and for
                ' the delete.
                Code = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qTrailerComType")

                Response = MessageBox.Show("Confirm Delete " & Code & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If Response = DialogResult.Yes Then
                    URServices.UtilitiesService.DeleteTableRow("TrailerComTypeCalsavo", "qTrailerComType", Code, "")
                    ' The grid is reloaded only after a confirmed delete.
                    Call LoadGrid()
                End If
            End If

        Catch ex As Exception
            Dim rethrow As Boolean = ExceptionPolicy.HandleException(ex, "PresentationPolicy")
            If (rethrow) Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As System.Object, e As System.EventArgs) Handles BtnNew.Click
        Try
            Dim fp As New FormCALSAVOTrailerCommissionType
            fp.ShowDialog()
            ' ShowDialog does not dispose the form when it closes, so it is disposed here. The
            ' grid is reloaded whatever the dialog result, which picks up any saved row.
            fp.Dispose()
            Call LoadGrid()

        Catch ex As Exception
            Dim rethrow As Boolean = ExceptionPolicy.HandleException(ex, "PresentationPolicy")
            If (rethrow) Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As System.Object, e As System.EventArgs) Handles BtnEdit.Click
        Try
            ' This is the same guard as in delete, written as an early exit.
            If GridView1.FocusedRowHandle < 0 Then Exit Sub
            Dim fp As New FormCALSAVOTrailerCommissionType
            Dim Code As String

            Code = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qTrailerComType")

            ' Passing the code before ShowDialog is the only difference from BtnNew_Click.
            fp.setCode(Code)
            fp.ShowDialog()
            fp.Dispose()
            Call LoadGrid()

        Catch ex As Exception
            Dim rethrow As Boolean = ExceptionPolicy.HandleException(ex, "PresentationPolicy")
            If (rethrow) Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking anywhere on the grid acts on the focused row, the same way BtnEdit does.
    ''' </summary>
    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            Dim Code As String

            If (GridView1.FocusedRowHandle > -1) Then
                Dim fp As New FormCALSAVOTrailerCommissionType
                Code = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qTrailerComType")
                fp.setCode(Code)
                fp.ShowDialog()
                fp.Dispose()
                Call LoadGrid()
            End If
        Catch ex As Exception
            Dim rethrow As Boolean = ExceptionPolicy.HandleException(ex, "PresentationPolicy")
            If (rethrow) Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            Call LoadGrid()
        Catch ex As Exception
            Dim rethrow As Boolean = ExceptionPolicy.HandleException(ex, "PresentationPolicy")
            If (rethrow) Then
                Throw
            End If
        End Try
    End Sub

    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        ' This handler has no Try block. LoadGrid handles its own errors, and only the exceptions
        ' the policy rethrows get out.
        If e.KeyChar = ChrW(Keys.Enter) Then
            Call LoadGrid()
        End If
    End Sub

    Private Sub UcHomeCALSAVOTrailerCommissionType_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            ' Fills the grid when the control loads, using whatever the search box holds at that
            ' moment.
            Call LoadGrid()

        Catch ex As Exception
            Dim rethrow As Boolean = ExceptionPolicy.HandleException(ex, "PresentationPolicy")
            If (rethrow) Then
                Throw
            End If
        End Try
    End Sub
End Class
