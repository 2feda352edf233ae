Imports DevExpress.XtraEditors
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Public Class UcHomePerfFeeEqualisation

#Region "Form Level Event"
    Sub New()
        InitializeComponent()
        AddHandler cmbFundCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler cmbFundCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        dtpValDate.EditValue = g_dtBizDate
        dtpAccDate.EditValue = g_dtBizDate
        dtpRevDate.EditValue = g_dtBizDate
    End Sub
#End Region

#Region "Custom Function"
    ''' <summary>
    ''' LoadGrid clears the grid before anything else, so a skipped or failed load leaves it empty
    ''' rather than showing rows of another fund or date, and ListedRows then finds Nothing.
    ''' </summary>
    Private Sub LoadGrid()
        Try
            Grid_Data.DataSource = Nothing
            ' Both the valuation date and the fund must be set, and the accounting and reversal
            ' dates play no part in what is listed.
            If dtpValDate.EditValue Is Nothing Or cmbFundCode.EditValue Is Nothing Then Exit Sub
            ' The returned table becomes the grid's DataSource, which ListedRows later reads back
            ' as a DataTable for the Process, Cancel and Reverse buttons.
            Grid_Data.DataSource = URServices.TransactionService.GetPerfFeeEqualisationData(dtpValDate.EditValue, cmbFundCode.EditValue)
            GridView1.BestFitColumns()
        Catch ex As Exception
            ' HandleException returns True when the policy asks for a rethrow, and only then does
            ' the error leave this handler.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>The rows listed, or Nothing (with the message) when there are none.</summary>
    Private Function ListedRows() As DataTable
        ' The DataSource is read back as a DataTable, so a grid cleared by LoadGrid yields Nothing
        ' and the user sees the "No record" warning.
        Dim DT As DataTable = Grid_Data.DataSource
        If DT Is Nothing OrElse DT.Rows.Count = 0 Then
            MessageBox.Show("No record to process.", "Performance Fee Equalisation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return Nothing
        End If
        Return DT
    End Function
#End Region

#Region "Control Event"
    ''' <summary>
    ''' One handler serves the Refresh button and changes to the valuation date or fund, so either
    ''' edit reloads the grid at once.
    ''' </summary>
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click, dtpValDate.EditValueChanged, cmbFundCode.EditValueChanged
        LoadGrid()
    End Sub

    Private Sub BtnGenerate_Click(sender As Object, e As EventArgs) Handles BtnGenerate.Click
        Try
            ' Both a missing fund and an empty one stop generation before a running number is
            ' drawn.
            If cmbFundCode.EditValue Is Nothing OrElse cmbFundCode.EditValue = "" Then
                MessageBox.Show("Please select the fund code.", "Performance Fee Equalisation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' A new master ID is drawn on every Generate click, and it is passed with the dates,
            ' fund and the values of the three calc editors.
            Dim sMasterID As String = URServices.UtilitiesService.FendarenRunningNo("PFE", "")
            URServices.TransactionService.GenPerfFeeEqualisation(dtpValDate.EditValue, dtpAccDate.EditValue, cmbFundCode.EditValue, sMasterID, calcOvrFundHWM.Value, calcOvrGrossPerfFeePrice.Value, calcNAVPrice.Value)
            ' Reloading shows the rows just generated, which Save and Process then looks for by
            ' their UploadFlag.
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnSaveProcess_Click(sender As Object, e As EventArgs) Handles BtnSaveProcess.Click
        Try
            Dim DT As DataTable = ListedRows()
            If DT Is Nothing Then Exit Sub
            ' The generated rows (not yet processed) carry the master ID of their run.
            Dim dr() As DataRow = DT.Select("UploadFlag = 'N'")
            ' When every listed row is already past the 'N' state, nothing is sent to the service.
            If dr.Length = 0 Then
                MessageBox.Show("No generated record to process.", "Performance Fee Equalisation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' The whole listed table goes to the service, but the master ID comes only from the
            ' first 'N' row in table order.
            URServices.TransactionService.SaveNProcessPerfFeeEqual(DT, dtpValDate.EditValue, dtpAccDate.EditValue, cmbFundCode.EditValue, dr(0)("qMasterID"))
            MessageBox.Show("Process Done.", "Performance Fee Equalisation", MessageBoxButtons.OK, MessageBoxIcon.Information)
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Try
            Dim DT As DataTable = ListedRows()
            If DT Is Nothing Then Exit Sub
            ' Every listed row is passed, since there is no row selection or confirmation step.
            URServices.TransactionService.CancelPerfFeeEqualTrn(DT)
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnReverse_Click(sender As Object, e As EventArgs) Handles BtnReverse.Click
        Try
            ' The reversal date is checked before the rows, so a missing date is reported even
            ' when the grid is empty.
            If dtpRevDate.EditValue Is Nothing Then
                MessageBox.Show("Please select the reversal date.", "Performance Fee Equalisation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim DT As DataTable = ListedRows()
            If DT Is Nothing Then Exit Sub
            ' Every listed row is passed to the reversal, together with the reversal date.
            URServices.TransactionService.RevPerfFeeEqualUploadedTrn(DT, dtpRevDate.EditValue)
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim dlgSave As New SaveFileDialog
            dlgSave.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            ' The dialog's result is not checked; a cancelled dialog leaves FileName empty, so the
            ' export below is skipped.
            dlgSave.ShowDialog()
            If dlgSave.FileName <> "" Then
                Grid_Data.ExportToXls(dlgSave.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub LoadCmb(ByVal v_ObjCmb As LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            ' The name is upper-cased before matching, and only the fund lookup has a case; any
            ' other editor passed in is left unchanged.
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBFUNDCODE"
                    QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, True)
            End Select
        Catch ex As Exception
            ' Lookup errors go to HandledException rather than the presentation policy used by the
            ' button handlers.
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Only the ellipsis button reloads the list; sender is used late-bound as the lookup
            ' that raised the event.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                Call LoadCmb(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' The text typed into the lookup is passed to LoadCmb as the key before the list
            ' opens.
            If sender.Text IsNot Nothing Then
                Call LoadCmb(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub
#End Region
End Class
