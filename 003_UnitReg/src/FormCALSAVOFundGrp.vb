' Creates or edits one fund group. The code given to setCode before loading picks the mode: Load
' fills the fields for an existing code, and Save reads the group's table from AccountingService,
' adds or changes its row, and sends the whole table back through UpdateFundGrp. Both handlers
' pass errors to the "PresentationPolicy" exception policy and rethrow only when it returns True.
Imports CalteNia

''' <summary>
''' A fund group's code and description (FundGrpCalsavo), in the pattern of
''' FormCALSAVOFundStructure; its funds are assigned in FormFundGrpAssign.
''' </summary>
Public Class FormCALSAVOFundGrp

    ''' <summary>
    ''' Empty selects new-group mode in both Load and Save.
    ''' </summary>
    Private m_Code As String = ""
    ''' <summary>
    ''' Call before the form loads. An empty code opens the form for a new group; any other code
    ''' opens that group for editing.
    ''' </summary>
    Public Sub setCode(v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub FormCALSAVOFundGrp_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            If m_Code <> "" Then
                TxtCode.Enabled = False
                TxtCode.Text = m_Code
                ' TxtDesc keeps the description of the last row returned; if no row comes back, it
                ' is left unchanged.
                For Each row As DataRow In URServices.AccountingService.GetFundGrpSdfbyFundGrpCode(m_Code).Rows
                    TxtDesc.Text = row("Description").ToString
                Next
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") = True Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            If dvpData.Validate Then
                Dim DataTab As RS_AccountService.dsAccount.FundGrpCalsavoDataTable
                If m_Code = "" Then
                    ' The duplicate check fetches the typed code. When nothing is found, that same
                    ' empty table receives the new row, so UpdateFundGrp gets only that row.
                    DataTab = URServices.AccountingService.GetFundGrpSdfbyFundGrpCode(TxtCode.Text)
                    If DataTab.Rows.Count >= 1 Then
                        MessageBox.Show(TxtCode.Text & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return
                    End If
                    Dim row As DataRow = DataTab.NewRow()
                    row("qFundGrpCode") = TxtCode.Text
                    row("Description") = TxtDesc.Text
                    row("LastKeyInDate") = URServices.UtilitiesService.G_dtSysNow()
                    row("LastKeyInBy") = SecurityManager.CurrentUser.qUserID
                    DataTab.Rows.Add(row)
                Else
                    DataTab = URServices.AccountingService.GetFundGrpSdfbyFundGrpCode(m_Code)
                    ' Every row returned for the code gets the new description and stamp.
                    For Each row As DataRow In DataTab.Rows
                        row("Description") = TxtDesc.Text
                        row("LastKeyInDate") = URServices.UtilitiesService.G_dtSysNow()
                        row("LastKeyInBy") = SecurityManager.CurrentUser.qUserID
                    Next
                End If

                ' One call saves either the added row or the edited rows; the form closes only
                ' after it returns without an exception.
                URServices.AccountingService.UpdateFundGrp(DataTab)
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
