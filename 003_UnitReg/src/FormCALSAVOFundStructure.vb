' Form that adds or edits one fund structure record, chosen by a code. A caller sets the code
' through setCode before the form loads. An empty code means a new record; otherwise Load locks
' the code box and fills in the description from the accounting service. Save either builds a new
' row or refetches the existing rows, stamps the time and user on them, sends the table to
' UpdateFundStructure and closes the form.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports CalteNia

Public Class FormCALSAVOFundStructure

    ''' <summary>
    ''' An empty string selects add mode and any other value selects edit mode, in both handlers.
    ''' </summary>
    Private m_Code As String = ""
    ''' <summary>
    ''' Must be called before the form loads, because Load reads m_Code only once.
    ''' </summary>
    Public Sub setCode(v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub FormCALSAVOFundStructure_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            If m_Code <> "" Then
                ' Disabled so the key of an existing record cannot be edited.
                TxtCode.Enabled = False
                TxtCode.Text = m_Code

                Dim DataTab As New RS_AccountService.dsAccount.FundStructureCalsavoDataTable
                DataTab = URServices.AccountingService.GetFundStructurebyFundStructure(m_Code)

                ' If several rows come back, the last description shown wins; if none come back,
                ' the box stays blank.
                For Each row As RS_AccountService.dsAccount.FundStructureCalsavoRow In DataTab
                    TxtDesc.Text = row.Description
                Next

            End If

        Catch ex As Exception
            ' The exception is rethrown only when the policy says so; otherwise it is swallowed.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try
    End Sub
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            If dvpData.Validate Then

                Dim DataTab As New RS_AccountService.dsAccount.FundStructureCalsavoDataTable
                Dim DataRowArr As RS_AccountService.dsAccount.FundStructureCalsavoRow

                If m_Code = "" Then
                    DataRowArr = DataTab.NewFundStructureCalsavoRow()

                    DataRowArr.qFundStructure = TxtCode.Text
                    DataRowArr.Description = TxtDesc.Text
                    DataRowArr.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
                    DataRowArr.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    DataTab.Rows.Add(DataRowArr)
                Else
                    ' Refetching gives existing rows, so they are updated rather than inserted; if
                    ' there are no matches, nothing is changed.
                    DataTab = URServices.AccountingService.GetFundStructurebyFundStructure(m_Code)
                    For Each row As RS_AccountService.dsAccount.FundStructureCalsavoRow In DataTab
                        row.Description = TxtDesc.Text
                        row.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
                        row.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    Next
                End If

                URServices.AccountingService.UpdateFundStructure(DataTab)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try
    End Sub

End Class
