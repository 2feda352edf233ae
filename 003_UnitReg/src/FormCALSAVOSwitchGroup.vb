' Edits one switch group record, which holds a switch fee and a maximum switch count. An empty
' code means the form adds a new record, and any other code means it edits the record with that
' key. setCode must run before the form loads, because Load reads the code only once to choose the
' mode and fill the fields. Save validates the input, builds or fetches a typed row, stamps audit
' fields and passes the table to the accounting service.
Imports CalteNia
Imports System.ServiceModel
Imports ValmeLor
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Public Class FormCALSAVOSwitchGroup
    ''' <summary>
    ''' Shared mode flag and key: an empty string selects insert, and any other value is the switch
    ''' group being edited.
    ''' </summary>
    Dim m_Code As String = ""

    Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode

        If m_Code = "" Then
            BtnSave.Text = "Save"
        Else
            BtnSave.Text = "Update"
        End If
    End Sub
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            If dvpData.Validate() = True Then
                If m_Code = "" Then  'Insert Mode
                    Dim lsdSwitchGroupCALSAVO As New RS_AccountService.dsAccount.SwitchGroupCalsavoDataTable
                    Dim lrowSwitchGroupCALSAVO As RS_AccountService.dsAccount.SwitchGroupCalsavoRow

                    lrowSwitchGroupCALSAVO = lsdSwitchGroupCALSAVO.NewRow()
                    ' The key is whatever TxtCode holds, and Load presets that to "N/A" in insert
                    ' mode.
                    lrowSwitchGroupCALSAVO.qSwitchGroup = TxtCode.Text
                    lrowSwitchGroupCALSAVO.SwitchFee = TxtSwitchFee.Value
                    lrowSwitchGroupCALSAVO.MaxSwitchCount = TxtMaxSwitchCount.Value
                    ' The audit time comes from the service's system time, not the local clock.
                    lrowSwitchGroupCALSAVO.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
                    lrowSwitchGroupCALSAVO.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    lsdSwitchGroupCALSAVO.AddSwitchGroupCalsavoRow(lrowSwitchGroupCALSAVO)
                    URServices.AccountingService.UpdateSwitchGroupCalsavo(lsdSwitchGroupCALSAVO)
                Else  'Update mode

                    Dim lsdSwitchGroupCALSAVO As New RS_AccountService.dsAccount.SwitchGroupCalsavoDataTable
                    lsdSwitchGroupCALSAVO = URServices.AccountingService.GetSwitchGroupbyqSwitchGroup(m_Code)
                    ' If no row matches, nothing is written, but the Done message still shows and
                    ' the form closes.
                    If lsdSwitchGroupCALSAVO.Rows.Count > 0 Then
                        ' Only the first returned row is changed, and its key stays the same
                        ' because TxtCode is disabled in this mode.
                        lsdSwitchGroupCALSAVO(0).SwitchFee = TxtSwitchFee.Value
                        lsdSwitchGroupCALSAVO(0).MaxSwitchCount = TxtMaxSwitchCount.Value
                        lsdSwitchGroupCALSAVO(0).LastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
                        lsdSwitchGroupCALSAVO(0).LastKeyInBy = SecurityManager.CurrentUser.qUserID
                        URServices.AccountingService.UpdateSwitchGroupCalsavo(lsdSwitchGroupCALSAVO)
                    End If

                End If

                MessageBox.Show("Done!", "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        Catch ex As Exception
            ' The exception is rethrown only when the policy asks for it; otherwise it is handled
            ' and the form stays open.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub FormCALSAVOSwitchGroup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If m_Code = "" Then  'Insert Mode
            TxtCode.Text = "N/A"
        Else
            TxtCode.Enabled = False
            TxtCode.Text = m_Code
            Dim lsdSwitchGroupCALSAVO As New RS_AccountService.dsAccount.SwitchGroupCalsavoDataTable
            lsdSwitchGroupCALSAVO = URServices.AccountingService.GetSwitchGroupbyqSwitchGroup(m_Code)
            ' If several rows come back, the last one's values stay in the fields. If none come
            ' back, the fields keep their defaults.
            For Each drr As RS_AccountService.dsAccount.SwitchGroupCalsavoRow In lsdSwitchGroupCALSAVO
                TxtCode.Text = drr.qSwitchGroup
                TxtMaxSwitchCount.Value = drr.MaxSwitchCount
                TxtSwitchFee.Value = drr.SwitchFee
            Next

        End If
    End Sub
End Class
