' A user control that lists counterparty rows from the "CounterPartyCalsavo" table in a grid,
' filtered by the search box, and lets the user export, add, edit or delete them. Every action
' that can change the data ends with LoadGrid, so the grid is re-read from the table. Add and edit
' open a modal FormCALSAVOCounterParty; edit first hands it the focused row's qCPCode through
' setCode. Most handlers pass exceptions to the "PresentationPolicy" policy and rethrow only when
' it asks.
Imports System.Windows.Forms
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Public Class UcHomeCALSAVOCounterParty

#Region "Form Function"

#Region "Loader"
    Private Sub LoadGrid()
        Try
            Dim dtTemp As New DataTable
            ' The source is cleared before the query, so if the fetch throws, the grid stays empty
            ' rather than showing stale rows.
            Me.Grid_Data.DataSource = Nothing
            ' The current search text is sent on every call, so reloads after add, edit or delete
            ' keep the user's filter.
            dtTemp = URServices.UtilitiesService.GetALLColDT("qCPCode|CPName", "CounterPartyCalsavo", Me.TxtSearch.Text, Nothing, Nothing, Nothing)
            Me.Grid_Data.DataSource = dtTemp
        Catch ex As Exception
            ' HandleException returns True when the policy wants the exception propagated; a bare
            ' Throw keeps the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
#End Region

#Region "Button"
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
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
            Dim sd As New SaveFileDialog
            sd.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            sd.ShowDialog()
            ' The dialog's result is ignored; a cancelled dialog leaves FileName empty, which
            ' skips the export.
            If sd.FileName <> "" Then
                Me.Grid_Data.ExportToXls(sd.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Dim strFieldValue As String

        Try
            ' Only handles from zero up are data rows, so with nothing focused the click does
            ' nothing.
            If Me.GridView1.FocusedRowHandle > -1 Then
                ' The column value is converted implicitly to String; the same code is shown in
                ' the prompt and used as the delete key.
                strFieldValue = Me.GridView1.GetDataRow(Me.GridView1.FocusedRowHandle).Item("qCPCode")
                If MessageBox.Show("Confirm Delete " & strFieldValue & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    URServices.UtilitiesService.DeleteTableRow("CounterPartyCalsavo", "qCPCode", strFieldValue, "")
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
            Dim frmTemp As New FormCALSAVOCounterParty
            frmTemp.ShowDialog()
            ' A form shown with ShowDialog is not disposed when closed, so it is released here
            ' before the reload.
            frmTemp.Dispose()
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Try
            If Me.GridView1.FocusedRowHandle > -1 Then
                Dim frmTemp As New FormCALSAVOCounterParty
                Dim strTemp As String = Me.GridView1.GetDataRow(Me.GridView1.FocusedRowHandle).Item("qCPCode")
                ' The code is handed over before the form is shown, so the dialog opens for that
                ' row.
                frmTemp.setCode(strTemp)
                frmTemp.ShowDialog()
                frmTemp.Dispose()
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as BtnEdit_Click; keep the two in step when changing either.
    ''' </summary>
    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            If Me.GridView1.FocusedRowHandle > -1 Then
                Dim frmTemp As New FormCALSAVOCounterParty
                Dim strTemp As String = Me.GridView1.GetDataRow(Me.GridView1.FocusedRowHandle).Item("qCPCode")
                frmTemp.setCode(strTemp)
                frmTemp.ShowDialog()
                frmTemp.Dispose()
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
#End Region

#Region "SearchBar"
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
        ' Chr(13) is the Enter key, so pressing Enter in the search box runs the search.
        If e.KeyChar = Chr(13) Then
            LoadGrid()
        End If
    End Sub
#End Region

#End Region


    Private Sub UcHomeCALSAVOCounterParty_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadGrid()
    End Sub
End Class
