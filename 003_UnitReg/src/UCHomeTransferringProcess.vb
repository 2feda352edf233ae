' Shows the transfer records returned for status "A" in a grid and lets the user run the unit
' transfer process from a button. The grid is filled on load, on refresh and after a successful
' process run. Exceptions raised while loading or processing are passed to HandledException.
Option Explicit On

Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting

Imports System
Imports System.ComponentModel.DataAnnotations
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Security.Cryptography
Imports System.Transactions
Imports System.Windows.Forms.VisualStyles

Imports ValmeLor

Public Class UCHomeTransferringProcess
#Region "LOADS"
    Private Sub UCHomeTransferringProcess_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            LoadGrid()
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

#End Region

#Region "PROCESSES"
    Private Sub LoadGrid()
        Try
            Dim dtData As New DataTable
            ' Clearing the source first drops the old binding before the new table is attached.
            Grid_Data.DataSource = Nothing
            dtData = CalteNia.URServices.TransactionService.GetTransferPadByStatus("A")
            Grid_Data.DataSource = dtData
            GridView1.BestFitColumns()

        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub
    Private Sub BtnProcess_Click(sender As Object, e As EventArgs) Handles BtnProcess.Click
        Try
            Dim ErrMsg As String = ""

            ' The grid reloads only when the process reports success, so after a failure the old
            ' rows stay on screen.
            If CalteNia.URServices.ProcessService.UnitTransferProcess(ErrMsg) Then
                LoadGrid()
            Else
                MessageBox.Show("Transferring Process Failed!", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If


            ' Any message text is shown whether the process succeeded or failed, so it can appear
            ' right after the failure box.
            If ErrMsg <> "" Then
                MessageBox.Show(ErrMsg, "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try

    End Sub
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        LoadGrid()
    End Sub

#End Region

End Class
