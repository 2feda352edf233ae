' Lets the user add or edit one fund type record made of a code and a description. The caller
' passes an existing code through setCode before the form loads: an empty code means add mode, and
' any other code means edit mode. In edit mode, Load fetches the record by that code and shows its
' description. Save then either builds a new row or re-fetches the record and edits it. Both paths
' send the table to UpdateFundType.
Imports CalteNia

Public Class FormCALSAVOFundType
    Private m_Code As String = ""

    ''' <summary>
    ''' Must run before the form loads, because the Load handler reads m_Code only once.
    ''' </summary>
    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub FormCALSAVOFundType_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt As CalteNia.RS_AccountService.dsAccount.FundTypeCalsavoDataTable
        Try

            If m_Code <> "" Then
                ' The code field is locked in edit mode because m_Code, not the text box, is the
                ' key used when saving.
                TxtCode.Enabled = False
                TxtCode.Text = m_Code

                dt = New CalteNia.RS_AccountService.dsAccount.FundTypeCalsavoDataTable
                dt = URServices.AccountingService.GetFundTypebyFundType(m_Code)

                ' If several rows come back, the last row's description is shown. If none come
                ' back, the description stays blank.
                For Each drow As CalteNia.RS_AccountService.dsAccount.FundTypeCalsavoRow In dt
                    TxtDesc.Text = drow.FundTypeDesc
                Next
            End If
        Catch ex As Exception
            ' The exception is rethrown only when the policy returns True. Otherwise it is
            ' swallowed and the form stays open.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Dim dt As CalteNia.RS_AccountService.dsAccount.FundTypeCalsavoDataTable
        Dim dr As CalteNia.RS_AccountService.dsAccount.FundTypeCalsavoRow
        Try
            ' If validation fails, nothing is saved and the form stays open.
            If dvpData.Validate = True Then
                dt = New CalteNia.RS_AccountService.dsAccount.FundTypeCalsavoDataTable
                If m_Code = "" Then
                    dr = dt.NewFundTypeCalsavoRow
                    dr.qFundType = TxtCode.Text
                    dr.FundTypeDesc = TxtDesc.Text
                    dr.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                    dr.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    dt.Rows.Add(dr)
                Else
                    ' Only the description and key-in fields change on each fetched row. The code
                    ' itself is never edited.
                    dt = URServices.AccountingService.GetFundTypebyFundType(m_Code)

                    For Each rowd As CalteNia.RS_AccountService.dsAccount.FundTypeCalsavoRow In dt
                        rowd.FundTypeDesc = TxtDesc.Text
                        rowd.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                        rowd.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    Next
                End If

                URServices.AccountingService.UpdateFundType(dt)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The form closes only after the update succeeds, because an exception skips
                ' straight to the Catch block.
                Me.Close()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
