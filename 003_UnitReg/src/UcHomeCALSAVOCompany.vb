' A user control that lists rows of the aaAAACompanyCalsavo table in a grid, filtered by the
' search box, and lets the user add, edit, delete and export them. Each of these actions ends in
' LoadGrid, which queries the table again and rebinds the grid. Adding and editing go through
' FormCALSAVOCompany, shown modally, so the reload runs only after that dialog closes. Exceptions
' in each handler go to the "PresentationPolicy" exception policy and are rethrown only when that
' policy asks for it.
Imports CalteNia
Imports DevExpress.XtraEditors
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Public Class UcHomeCALSAVOCompany

    ''' <summary>
    ''' Load Grid
    ''' </summary>
    Private Sub LoadGrid()
        Try

            Dim DataTable As New DataTable


            ' Clearing the data source first detaches the previous table before the new query
            ' result is bound.
            Grid_Data.DataSource = Nothing
            ' Requests the qCompanyID and CompanyName columns, written as one pipe-separated list,
            ' from aaAAACompanyCalsavo, passing the search box text as typed.
            DataTable = CalteNia.URServices.UtilitiesService.GetALLColDT("qCompanyID|CompanyName", "aaAAACompanyCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)
            Grid_Data.DataSource = DataTable
        Catch ex As Exception
            ' HandleException returns True when the policy requires a rethrow, and a bare Throw
            ' rethrows the original exception with its stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Refresh data grid
    ''' </summary>
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Export xls
    ''' </summary>
    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim oFileDialog As New SaveFileDialog()

            oFileDialog.Filter = "Excel SpreadSheet (*.xls)|*.xls"

            ' The dialog result is not checked, so a cancelled dialog is detected below by
            ' FileName still being empty.
            oFileDialog.ShowDialog()

            If oFileDialog.FileName <> "" Then
                ' ExportToXls writes the rows the grid currently shows, so the export follows the
                ' last search.
                Grid_Data.ExportToXls(oFileDialog.FileName)
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Delete Selected Row
    ''' </summary>
    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try
            ' A negative handle means no data row is focused, for example on an empty grid, and
            ' the click then does nothing.
            If GridView1.FocusedRowHandle > -1 Then
                ' The focused row's qCompanyID is the key used for both the confirmation text and
                ' the delete.
                Dim getID As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qCompanyID")

                If MessageBox.Show("Confirm Delete " & getID & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    ' Removes the row whose qCompanyID equals getID, then reloads so the grid no
                    ' longer shows it.
                    URServices.UtilitiesService.DeleteTableRow("aaAAACompanyCalsavo", "qCompanyID", getID, "")
                    LoadGrid()
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Open record edit
    ''' </summary>
    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Try
            'Show record details in form
            Dim oForm As New FormCALSAVOCompany()
            ' ShowDialog blocks until the form closes, and a modal form is not disposed on close,
            ' so Dispose follows explicitly.
            oForm.ShowDialog()
            oForm.Dispose()

            'Refresh the grid
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Open record edit
    ''' </summary>
    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            If GridView1.FocusedRowHandle > -1 Then
                'Show record details in form
                Dim oForm As New FormCALSAVOCompany()
                Dim getID As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qCompanyID")
                ' setCode hands the key to the form before it is shown, which is what separates
                ' this path from BtnNew.
                oForm.setCode(getID)
                oForm.ShowDialog()
                oForm.Dispose()

                'Refresh the grid
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Open record edit
    ''' </summary>
    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then
                'Show record details in form
                Dim oForm As New FormCALSAVOCompany()
                ' This path is the same as BtnEdit_Click, so a change to one edit path should be
                ' made to both.
                Dim getID As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qCompanyID")
                oForm.setCode(getID)
                oForm.ShowDialog()
                oForm.Dispose()

                'Refresh the grid
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Perform search
    ''' </summary>
    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Perform seach if enter key is pressed
    ''' </summary>
    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        Try
            ' ChrW(13) is the carriage return that the Enter key produces.
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Fills the grid when the control first loads, and errors here are not routed through the
    ''' exception policy.
    ''' </summary>
    Private Sub UcHomeCALSAVOCompany_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadGrid()

    End Sub

End Class
