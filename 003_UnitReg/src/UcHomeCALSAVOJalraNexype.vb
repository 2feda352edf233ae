Imports CalteNia

Public Class UcHomeCALSAVOJalraNexype

    Private Sub LoadGrid()
        Try
            Dim oDt As New DataTable
            Grid_Data.DataSource = Nothing
            oDt = URServices.UtilitiesService.GetALLColDT("qJalraNexype|Description|LastKeyInDate|LastKeyInBy", "JalraNexype", TxtSearch.Text, Nothing, Nothing, Nothing)
            Grid_Data.DataSource = oDt
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click, BtnSearch.Click
        LoadGrid()
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim dlgSave As New SaveFileDialog
            dlgSave.Filter = "Excel SpreadSheet (*.xls)|*.xls"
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
            If GridView1.FocusedRowHandle > -1 Then
                Dim szCode As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qJalraNexype")
                If MessageBox.Show("Confirm Delete " & szCode & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    URServices.UtilitiesService.DeleteTableRow("JalraNexype", "qJalraNexype", szCode, "")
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
            Dim oForm As New FormCALSAVOJalraNexype
            oForm.ShowDialog()
            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click, Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim oForm As New FormCALSAVOJalraNexype
                oForm.setCode(GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("qJalraNexype"))
                oForm.ShowDialog()
                LoadGrid()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            LoadGrid()
        End If
    End Sub

    Private Sub UcHomeCALSAVOJalraNexype_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadGrid()
    End Sub
End Class
