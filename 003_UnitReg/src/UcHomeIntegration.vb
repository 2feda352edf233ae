Imports DevExpress.XtraEditors
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
''' <summary>
''' Loads a CrCn summary for a value-date range, fund universe and fund code into Grid_Data, sends
''' the loaded rows on with UploadCRCNToOP, then reloads the grid; nothing is loaded until Refresh
''' is pressed.
''' </summary>
Public Class UcHomeIntegration

#Region "Form Level Event"
    ''' <summary>
    ''' The fund code lookup is filled on demand rather than here, while the universe list is filled
    ''' once here; both dates start at the business date.
    ''' </summary>
    Sub New()
        InitializeComponent()
        ' These handlers are attached in code rather than with Handles, so the fund list is
        ' queried only when the ellipsis button is pressed or a value not in the list is typed.
        AddHandler cmbFundCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler cmbFundCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        ' "ALL" goes in first, so the default text set below matches an item and LoadGrid turns it
        ' into the wildcard.
        CmbFundUniverse.Properties.Items.Add("ALL")
        ' The universes the funds are in, each once.
        For Each sUniverse As String In URServices.UtilitiesService.GetLookUpData("FundUniverse", "FundCalsavo", "", Nothing, Nothing, "FundUniverse").Rows.Cast(Of DataRow)().Select(Function(r) r("FundUniverse").ToString()).Where(Function(u) u <> "").Distinct()
            CmbFundUniverse.Properties.Items.Add(sUniverse)
        Next
        CmbFundUniverse.Text = "ALL"
        ' The fund code starts at "ALL", which LoadGrid also sends as "%%".
        cmbFundCode.SetMyValue("ALL")
        dtpStartDate.EditValue = g_dtBizDate
        dtpEndDate.EditValue = g_dtBizDate
    End Sub
#End Region

#Region "Custom Function"
    Private Sub LoadGrid()
        Try
            Grid_Data.DataSource = Nothing
            ' The grid has already been cleared, so a missing date leaves it empty rather than
            ' still showing the previous range.
            If dtpStartDate.EditValue Is Nothing Or dtpEndDate.EditValue Is Nothing Then
                MessageBox.Show("Please select the value date range.", "Integration Process", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' "ALL" is sent as the wildcard "%%".
            Grid_Data.DataSource = URServices.TransactionService.GetCrCnSummaryByValueDate(dtpStartDate.EditValue, dtpEndDate.EditValue,
                IIf(CmbFundUniverse.Text = "ALL" Or CmbFundUniverse.Text = "", "%%", CmbFundUniverse.Text), IIf(cmbFundCode.EditValue Is Nothing OrElse cmbFundCode.EditValue = "ALL", "%%", cmbFundCode.EditValue))
            ' Column widths are fitted after each bind so they follow the newly returned data.
            GridView1.BestFitColumns()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
#End Region

#Region "Control Event"
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        LoadGrid()
    End Sub

    Private Sub BtnUpload_Click(sender As Object, e As EventArgs) Handles BtnUpload.Click
        Try
            ' The upload takes exactly the table the grid is bound to, so the grid must have been
            ' filled by LoadGrid first; an unloaded or empty grid stops here with a warning.
            Dim DT As DataTable = Grid_Data.DataSource
            If DT Is Nothing OrElse DT.Rows.Count = 0 Then
                MessageBox.Show("No record to upload.", "Integration Process", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim sMsg As String = ""
            URServices.TransactionService.UploadCRCNToOP(DT, sMsg)
            MessageBox.Show(sMsg, "Integration Process", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The grid is reloaded after the service message is shown, so the summary reflects the
            ' state after the upload.
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim dlgSave As New SaveFileDialog
            dlgSave.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            ' The dialog result is not checked; only a non-empty file name leads to an export.
            dlgSave.ShowDialog()
            If dlgSave.FileName <> "" Then
                Grid_Data.ExportToXls(dlgSave.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Only the fund code editor is served. Its name is compared upper-cased, so the casing of the
    ''' control name does not matter, and any other editor is left untouched.
    ''' </summary>
    Private Sub LoadCmb(ByVal v_ObjCmb As LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBFUNDCODE"
                    QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, True)
            End Select
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Only the ellipsis button reloads the list; other buttons keep their default
            ' behaviour.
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
            ' The list is reloaded with the typed text as its key, and the popup is reopened to
            ' show the matches.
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
