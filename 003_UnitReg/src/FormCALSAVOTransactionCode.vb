' Dialog for adding or editing one CALSAVO transaction-code record. setCode must be called before
' the form loads: an empty code means add mode, and any other value means edit mode, in which Load
' fills the text boxes from the stored rows and locks the code box. Save validates the inputs,
' then either inserts a new row once the typed code is found unused, or overwrites the fields of
' the fetched rows. The table goes back to the service in one update call. Both handlers pass
' errors to the "PresentationPolicy" exception policy, which decides whether to rethrow.
Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Public Class FormCALSAVOTransactionCode

    ''' <summary>
    ''' Empty selects add mode; otherwise holds the existing code being edited.
    ''' </summary>
    Dim m_Code As String = ""

    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            If Me.dvpData.Validate Then

                Dim oTransSet As New CalteNia.RS_TransactionService.dsTransaction.TransactionCodeCalsavoDataTable
                ' In add mode the typed code is looked up first; one or more matching rows stops
                ' the save and leaves the form open for correction.
                If m_Code = "" Then
                    oTransSet = URServices.TransactionService.GetTrnCodeSdfbyTrnCode(TxtCode.Text)
                    If oTransSet.Rows.Count >= 1 Then
                        MessageBox.Show(TxtCode.Text & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    Else
                        Dim oTransRow As CalteNia.RS_TransactionService.dsTransaction.TransactionCodeCalsavoRow
                        oTransRow = oTransSet.NewTransactionCodeCalsavoRow
                        oTransRow.qTrnCode = TxtCode.Text
                        oTransRow.TrnDesc = TxtDesc.Text
                        oTransRow.EPFTrnCode = txtEPFCode.Text
                        oTransRow.EPFTrnCodeRev = txtEPFCodeRev.Text
                        oTransRow.RunNoPrefix = txtRunNoPrefix.Text
                        ' Audit stamps use the service's current time and the logged-in user's ID.
                        oTransRow.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                        oTransRow.LastKeyInBy = SecurityManager.CurrentUser.qUserID

                        ' The row joins the table returned by the lookup, so the update call sees
                        ' it as an insert.
                        oTransSet.Rows.Add(oTransRow)
                    End If
                Else

                    oTransSet = URServices.TransactionService.GetTrnCodeSdfbyTrnCode(m_Code)
                    ' Each row returned for the code gets the same values; if none come back, the
                    ' update receives an unchanged table.
                    For Each row As CalteNia.RS_TransactionService.dsTransaction.TransactionCodeCalsavoRow In oTransSet
                        row.TrnDesc = TxtDesc.Text
                        row.EPFTrnCode = txtEPFCode.Text
                        row.EPFTrnCodeRev = txtEPFCodeRev.Text
                        row.RunNoPrefix = txtRunNoPrefix.Text
                        row.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                        row.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    Next

                End If

                URServices.TransactionService.UpdateTransactionCodeCalsavo(oTransSet)

                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Reached only after the update returns without an exception, so a failed save
                ' keeps the form open.
                Me.Close()
            End If

        Catch ex As Exception
            ' Rethrows only when the policy asks for it.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub FormCALSAVOTransactionCode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            If m_Code <> "" Then
                ' The code is the lookup key and stays read-only in edit mode; Save uses m_Code,
                ' not this box.
                Me.TxtCode.Enabled = False
                Me.TxtCode.Text = m_Code

                Dim oTransSet As New CalteNia.RS_TransactionService.dsTransaction.TransactionCodeCalsavoDataTable
                oTransSet = URServices.TransactionService.GetTrnCodeSdfbyTrnCode(m_Code)

                ' If several rows match, the boxes end up showing the last row's values.
                For Each row As CalteNia.RS_TransactionService.dsTransaction.TransactionCodeCalsavoRow In oTransSet
                    Me.TxtDesc.Text = row.TrnDesc
                    Me.txtEPFCode.Text = row.EPFTrnCode
                    Me.txtEPFCodeRev.Text = row.EPFTrnCodeRev
                    Me.txtRunNoPrefix.Text = row.RunNoPrefix
                Next
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub
End Class
