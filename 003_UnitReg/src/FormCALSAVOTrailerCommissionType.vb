' Shows a form for adding a trailer commission type or editing the description of an existing one.
' Calling setCode with a code before the form loads puts it in edit mode; otherwise it adds a new
' record. On load in edit mode, the form fills its fields from the stored record. On save it
' either adds a new row or updates the stored rows, then sends the table to UpdateTrailerComType.
' Errors go to the "PresentationPolicy" exception handler.
Imports CalteNia

Public Class FormCALSAVOTrailerCommissionType
    ''' <summary>
    ''' An empty value means add mode, and any other value is the code being edited; setCode must
    ''' run before Load for the fields to be filled.
    ''' </summary>
    Private m_Code As String = ""
    Public Sub setCode(v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' If validation fails, nothing is saved and the form stays open.
            If dvpData.Validate = True Then
                Dim tblTrailerComType As New RS_AccountService.dsAccount.TrailerComTypeCalsavoDataTable
                Dim rowTrailerCommissionType As RS_AccountService.dsAccount.TrailerComTypeCalsavoRow

                If m_Code = "" Then
                    ' This lookup does the duplicate check and also supplies the table that the
                    ' new row is added to.
                    tblTrailerComType = URServices.AccountingService.GetTrailerComTypebyType(TxtCode.Text)
                    ' A matching row means the code is taken, and the save stops before anything
                    ' is sent.
                    If tblTrailerComType.Rows.Count >= 1 Then
                        MessageBox.Show(TxtCode.Text + " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    Else
                        rowTrailerCommissionType = tblTrailerComType.NewTrailerComTypeCalsavoRow
                        rowTrailerCommissionType.qTrailerComType = TxtCode.Text
                        rowTrailerCommissionType.Description = TxtDesc.Text
                        rowTrailerCommissionType.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                        rowTrailerCommissionType.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                        tblTrailerComType.Rows.Add(rowTrailerCommissionType)
                    End If
                Else
                    ' Every row returned for m_Code gets the new description and stamp; if none
                    ' match, no row is changed here.
                    tblTrailerComType = URServices.AccountingService.GetTrailerComTypebyType(m_Code)
                    For Each rowTrailerCommissionType In tblTrailerComType
                        rowTrailerCommissionType.Description = TxtDesc.Text
                        rowTrailerCommissionType.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                        rowTrailerCommissionType.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    Next
                End If
                ' One call covers both modes, since the table holds either the added row or the
                ' edited rows.
                URServices.AccountingService.UpdateTrailerComType(tblTrailerComType)

                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Me.Close()
            End If
        Catch ex As Exception
            ' The policy's result decides whether to rethrow; otherwise the error is swallowed and
            ' the form stays open.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then

                Throw

            End If
        End Try
    End Sub

    Private Sub FormCALSAVOTrailerCommissionType_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            If m_Code <> "" Then
                ' The code box is locked because the save in edit mode looks up m_Code, not
                ' TxtCode.
                TxtCode.Enabled = False
                TxtCode.Text = m_Code

                Dim tblTrailerComType As New RS_AccountService.dsAccount.TrailerComTypeCalsavoDataTable
                tblTrailerComType = URServices.AccountingService.GetTrailerComTypebyType(m_Code)
                For Each rowTrailerCommissionType In tblTrailerComType
                    ' If several rows match, the last row's description is the one shown.
                    TxtDesc.Text = rowTrailerCommissionType.Description
                Next
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then

                Throw

            End If
        End Try
    End Sub
End Class
