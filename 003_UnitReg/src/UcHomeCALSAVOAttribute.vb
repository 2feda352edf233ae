Imports DevExpress.XtraGrid
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

''' <summary>
''' User control that lists the AttributeCalsavo rows in a grid and lets the user search, export,
''' add, edit and delete them; every action that can change data ends by calling LoadGrid so the
''' grid shows the table's current rows.
''' </summary>
Public Class UcHomeCALSAVOAttribute
#Region "Declaration"
#End Region
#Region "Normal Function"
    Private Sub LoadGrid()
        Try
            Dim dtMain As New DataTable
            ' Unbinding first means the grid is left empty rather than showing stale rows if the
            ' fetch below throws.
            Grid_Data.DataSource = Nothing
            ' Fetches the three pipe-separated columns from AttributeCalsavo and passes the
            ' current search box text, so every reload reflects whatever the user has typed.
            dtMain = CalteNia.URServices.UtilitiesService.GetALLColDT("AttributeCode|Attribute|Description", "AttributeCalsavo", TxtSearch.Text, Nothing, Nothing, Nothing)
            Grid_Data.DataSource = dtMain
        Catch ex As Exception
            ' The Enterprise Library policy returns True when it wants the exception rethrown; a
            ' bare Throw keeps the original stack trace.
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub
#End Region
#Region "Locals Button"
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim oSave As New SaveFileDialog
            oSave.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            oSave.ShowDialog()

            ' A cancelled dialog leaves FileName empty, so nothing is exported; the dialog's
            ' result itself is not checked.
            If Not (oSave.FileName = "") Then Grid_Data.ExportToXls(oSave.FileName)


        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try
            ' Negative handles are not data rows, so the delete only runs when a real data row has
            ' focus.
            If GridView1.FocusedRowHandle > -1 Then
                Dim pKey As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("AttributeCode")
                Dim pKey2 As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("Attribute")
                If MessageBox.Show("Confirm Delete " & pKey & " - " & pKey2 & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    ' Besides the AttributeCode key, an extra condition on Attribute is passed,
                    ' with single quotes doubled so the value stays inside the SQL literal, for
                    ' example a'b becomes a''b.
                    CalteNia.URServices.UtilitiesService.DeleteTableRow("AttributeCalsavo", "AttributeCode", pKey, " Attribute = '" & Replace(pKey2, "'", "''") & "'")
                    ' Reloads only after a confirmed delete; answering No leaves the grid
                    ' untouched.
                    LoadGrid()
                End If
            End If

        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Try
            ' Opening the form without calling setCode is what distinguishes adding a new record
            ' from editing one.
            Dim frmTmp As New FormCALSAVOAttribute
            frmTmp.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here
            ' explicitly.
            frmTmp.Dispose()
            ' The dialog result is ignored, so the grid reloads even if the user cancelled.
            LoadGrid()
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            ' GetDataRow gives Nothing when no data row is focused, which ends the edit before the
            ' key columns are read.
            If GridView1.GetDataRow(GridView1.FocusedRowHandle) Is Nothing Then Exit Sub
            Dim oFrm As New FormCALSAVOAttribute
            Dim pKey As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("AttributeCode")
            Dim pKey2 As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("Attribute")
            ' Passes both AttributeCode and Attribute so the form opens on that specific row.
            oFrm.setCode(pKey, pKey2)
            oFrm.ShowDialog()
            oFrm.Dispose()

            LoadGrid()
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            ' Same edit path as BtnEdit, but guarded by the row handle instead of a null data row.
            If GridView1.FocusedRowHandle > -1 Then
                Dim oFrm As New FormCALSAVOAttribute
                Dim pKey As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("AttributeCode")
                Dim pKey2 As String = GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("Attribute")
                oFrm.setCode(pKey, pKey2)
                oFrm.ShowDialog()
                oFrm.Dispose()

                LoadGrid()
            End If
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub
#End Region

    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        Try
            ' Character 13 is Enter, so pressing Enter in the search box searches just like
            ' BtnSearch.
            If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
                LoadGrid()
            End If
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    Private Sub UcHomeCALSAVOAttribute_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the grid once when the control first loads; unlike the other handlers, this call
        ' has no Try block around it.
        LoadGrid()
    End Sub
End Class
