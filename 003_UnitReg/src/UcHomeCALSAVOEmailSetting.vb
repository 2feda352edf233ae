' A user control that lists email setting records in a grid and lets the user refresh, export,
' delete, create or edit them. LoadGrid fetches the table from the general service and binds it to
' the grid. Each handler that can change data ends by calling LoadGrid, so the grid shows the
' stored records again. Creating and editing go through a modal FormEmailSetting. Exceptions are
' passed to the PresentationPolicy exception policy, which decides whether to rethrow.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Public Class UcHomeCALSAVOEmailSetting
    Private Sub LoadGrid()
        Try
            ' Clearing first means that an empty result or a failed fetch leaves the grid empty
            ' rather than showing old rows.
            Grid_Data.DataSource = Nothing

            Dim DtEmailSetting As New CalteNia.RS_GeneralService.dsGeneralCALSAVO._EmailSettingDataTable
            DtEmailSetting = URServices.GeneralService.GetEmailSetting()
            ' Binds only when rows exist; with zero rows the grid stays unbound from the clear
            ' above.
            If DtEmailSetting.Rows.Count > 0 Then
                Grid_Data.DataSource = DtEmailSetting
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                ' The exception is rethrown only when the policy asks for it; otherwise it is
                ' swallowed here.
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        Try
            Call LoadGrid()
            Exit Sub
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim sfd As New SaveFileDialog
            sfd.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            sfd.ShowDialog()

            ' Cancelling the dialog leaves FileName empty, so nothing is exported.
            If sfd.FileName <> "" Then
                Call Grid_Data.ExportToXls(sfd.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try
            ' A handle of -1 or lower means no data row is focused, so nothing happens.
            If GridView1.FocusedRowHandle > -1 Then
                Dim CurrAccCode As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qEmailSettingID")
                If MessageBox.Show("Confirm Delete " & CurrAccCode & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' Removes the row whose qEmailSettingID matches the focused row's value, then
                    ' reloads so the deleted entry disappears.
                    Call URServices.UtilitiesService.DeleteTableRow("_EmailSetting", "qEmailSettingID", CurrAccCode, "")
                    Call LoadGrid()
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
            Dim FSetting As New FormEmailSetting
            Call FSetting.ShowDialog()
            ' The form is disposed after it closes, since ShowDialog does not dispose it; the grid
            ' is reloaded whether the user saved or cancelled.
            Call FSetting.Dispose()
            Call LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim FSetting As New FormEmailSetting
                Dim EmailSettngCode As String
                EmailSettngCode = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qEmailSettingID")
                ' Passes the focused row's ID before ShowDialog so the form works on that record.
                Call FSetting.SetEmailSettngCode(EmailSettngCode)
                Call FSetting.ShowDialog()
                Call FSetting.Dispose()
                Call LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking a row does the same as the Edit button.
    ''' </summary>
    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim FSetting As New FormEmailSetting
                Dim EmailSettngCode As String
                EmailSettngCode = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qEmailSettingID")
                Call FSetting.SetEmailSettngCode(EmailSettngCode)
                Call FSetting.ShowDialog()
                Call FSetting.Dispose()
                Call LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub UcHomeCALSAVOEmailSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the grid once when the control loads.
        Call LoadGrid()
    End Sub
End Class
