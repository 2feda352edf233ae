Imports DevExpress.XtraGrid
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

''' <summary>
''' Lists CommRelationshipCalsavo rows and reloads the grid after every add, edit or delete.
''' </summary>
Public Class UcHomeCALSAVOCommissionRelationship

    Private Sub LoadGrid()
        Try
            Dim Tbl As New DataTable

            Grid_Data.DataSource = Nothing

            Tbl = URServices.UtilitiesService.GetALLColDT("qAgentComCategory|MasterRank|SubRank|OvrRate", "CommRelationshipCalsavo", TxtSearch.Text, vbNullString, vbNullString, vbNullString)
            Grid_Data.DataSource = Tbl

        Catch ex As Exception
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
            If GridView1.FocusedRowHandle > -1 Then
                Dim Code As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("qAgentComCategory")
                Dim MasterRank As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("MasterRank")
                Dim SubRank As String = GridView1.GetDataRow(GridView1.FocusedRowHandle)("SubRank")

                If MessageBox.Show("Confirm Delete " & Code & " - Master Rank: " & MasterRank & " - Sub Rank: " & SubRank & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    URServices.UtilitiesService.DeleteTableRow("CommRelationshipCalsavo", "qAgentComCategory", Code, "MasterRank=" & Val(MasterRank) & " AND SubRank=" & Val(SubRank))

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
            Dim Frm As New FormCALSAVOCommissionRelationship
            Frm.ShowDialog()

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
                Dim Frm As New FormCALSAVOCommissionRelationship
                Dim Row As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
                Frm.setCode(Row("qAgentComCategory"), Row("MasterRank"), Row("SubRank"))
                Frm.ShowDialog()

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
            If GridView1.FocusedRowHandle > -1 Then
                Dim Frm As New FormCALSAVOCommissionRelationship
                Dim Row As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
                Frm.setCode(Row("qAgentComCategory"), Row("MasterRank"), Row("SubRank"))
                Frm.ShowDialog()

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
            If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub UcHomeCALSAVOCommissionRelationship_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadGrid()
    End Sub
End Class
