Imports DevExpress.XtraEditors
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Public Class UCHomeRollProcess

#Region "Form Level Event"
    ''' <summary>
    ''' Each lookup gets both the button and the typed-value handler; the roll date starts at the
    ''' business date and every filter starts at "ALL".
    ''' </summary>
    Sub New()
        InitializeComponent()
        For Each cmb As LookUpEdit In {cmbFundCode, cmbAccountCode, cmbAgentCode}
            AddHandler cmb.ButtonPressed, AddressOf CmbControl_ButtonPressed
            AddHandler cmb.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        Next
        dtpRollDate.EditValue = g_dtBizDate
        cmbFundCode.SetMyValue("ALL")
        cmbAccountCode.SetMyValue("ALL")
        cmbAgentCode.SetMyValue("ALL")
    End Sub
#End Region

#Region "Custom Function"
    Private Function Criteria(ByVal v_ObjCmb As LookUpEdit) As String
        ' An empty or "ALL" selection becomes "%%", the pattern the screens send for any value;
        ' any other selection goes through unchanged. OrElse keeps the comparison off a null
        ' EditValue.
        Return IIf(v_ObjCmb.EditValue Is Nothing OrElse v_ObjCmb.EditValue = "ALL", "%%", v_ObjCmb.EditValue)
    End Function

    Private Sub LoadGrid()
        Try
            ' Unbinds the old table before the new one is bound.
            Grid_Data.DataSource = Nothing
            Grid_Data.DataSource = URServices.TransactionService.GetTrnsByFundAccountAgent(Criteria(cmbAccountCode), Criteria(cmbFundCode), Criteria(cmbAgentCode))
            ' Sizes the columns to the rows just loaded.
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

    Private Sub BtnProcess_Click(sender As Object, e As EventArgs) Handles BtnProcess.Click
        Try
            If dtpRollDate.EditValue Is Nothing Then
                MessageBox.Show("Please select the roll date.", "Rolling Process", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' The same Criteria patterns used by the grid go to the roll, with the roll date; the
            ' grid is reloaded afterwards so it shows the result.
            URServices.ProcessService.RollTransactionCost(Criteria(cmbFundCode), Criteria(cmbAccountCode), Criteria(cmbAgentCode), dtpRollDate.EditValue)
            MessageBox.Show("Process Done.", "Rolling Process Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub LoadCmb(ByVal v_ObjCmb As LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            ' The name is upper-cased, so the match ignores case. The trailing True in each call
            ' is v_bAddAll, which puts "ALL" first in every list.
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBFUNDCODE"
                    QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, True)
                Case "CMBACCOUNTCODE"
                    QuickCMBLoad("ACCOUNTSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, True)
                Case "CMBAGENTCODE"
                    QuickCMBLoad("AGENTSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, True)
            End Select
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Only the ellipsis button reloads the list here.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                Call LoadCmb(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the typed text is not in the list. That text becomes the search key for a fresh
    ''' load from the server, and the list is opened on the matches.
    ''' </summary>
    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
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
