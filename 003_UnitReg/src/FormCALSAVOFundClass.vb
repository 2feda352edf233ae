' Form for creating or editing one fund class description. setCode picks the mode before the form
' loads: an empty code means a new record, and any other code means editing that fund class. On
' save, the form either builds a fresh row or changes the rows fetched for the code, then sends
' the table to UpdateFundClass.
Imports CalteNia
Imports CalteNia.RS_AccountService.dsAccount

Public Class FormCALSAVOFundClass

    Dim m_Code As String = ""
    ''' <summary>
    ''' Call this before the form is shown, because the Load handler reads m_Code to lock the code
    ''' box and fill in the description.
    ''' </summary>
    Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub FormCALSAVOCurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If m_Code <> "" Then
                ' The code box is locked in edit mode because saving looks the record up by
                ' m_Code, not by the text box.
                TxtCode.Enabled = False
                TxtCode.Text = m_Code
                Dim dtCALSAVOFundCls As New FundClassCalsavoDataTable
                dtCALSAVOFundCls = URServices.AccountingService.GetFundClassSdfbyFundClass(m_Code)
                ' If several rows come back, the last row's description wins; if no rows come
                ' back, the description stays blank.
                For Each item In dtCALSAVOFundCls
                    With item
                        TxtDesc.Text = .FundClassDesc

                    End With
                Next
            End If
        Catch ex As Exception
            ' The handler rethrows only when the policy returns True; otherwise the error is
            ' swallowed.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try

            ' A failed validation ends the save early and leaves the form open for correction.
            If Not dvpData.Validate() Then
                Exit Sub
            End If
            Dim dtCALSAVOFundCls As New FundClassCalsavoDataTable
            Dim drCALSAVOFundCls As FundClassCalsavoRow
            If m_Code = "" Then
                drCALSAVOFundCls = dtCALSAVOFundCls.NewFundClassCalsavoRow
                With drCALSAVOFundCls

                    .qFundClassCode = TxtCode.Text
                    .FundClassDesc = TxtDesc.Text
                    .LastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
                    .LastKeyInBy = SecurityManager.CurrentUser.qUserID
                End With
                dtCALSAVOFundCls.Rows.Add(drCALSAVOFundCls)
            Else
                ' Rows fetched here start out unchanged, so editing them marks them Modified,
                ' while the new-record path adds a row marked Added.
                dtCALSAVOFundCls = URServices.AccountingService.GetFundClassSdfbyFundClass(m_Code)
                For Each item In dtCALSAVOFundCls
                    With item
                        .FundClassDesc = TxtDesc.Text

                        .LastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
                        .LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    End With
                Next
            End If
            URServices.AccountingService.UpdateFundClass(dtCALSAVOFundCls)
            MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The form closes only after the update succeeds; an exception skips this and keeps
            ' the form open.
            Me.Close()

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try
    End Sub
End Class
