' Adds or edits a benchmark record made of a code and a description. Calling setCode with a
' non-empty code before the form loads switches it to edit mode: Load locks the code box and fills
' the description. On Save, add mode inserts a new row after checking for a duplicate code, while
' edit mode changes the fetched rows. Either way one UpdateBenchmark call persists the table and
' the form closes. Errors go to the "PresentationPolicy" exception policy.
Imports CalteNia

Public Class FormCALSAVOBenchMark
    ''' <summary>
    ''' Empty means add mode; any other value is the code being edited.
    ''' </summary>
    Private m_Code As String = ""

    ''' <summary>
    ''' Call before the form is shown, because Load reads m_Code only once.
    ''' </summary>
    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSave.Click
        Try
            ' When validation fails nothing is saved and the form stays open.
            If dvpData.Validate Then
                Dim careers = New CalteNia.RS_GeneralService.dsGeneralCALSAVO.BenchMarkCalsavoDataTable
                If m_Code = "" Then
                    careers = URServices.GeneralService.GetBenchmarkbyBenchmark(TxtCode.Text)
                    ' A matching row means the code is taken. Otherwise the new row is
                    ' added to this same table, so one update call inserts it.
                    If careers.Rows.Count >= 1 Then
                        MessageBox.Show(TxtCode.Text & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    Dim newRow As CalteNia.RS_GeneralService.dsGeneralCALSAVO.BenchMarkCalsavoRow = careers.NewBenchMarkCalsavoRow()
                    newRow.Benchmark = TxtCode.Text
                    newRow.Description = TxtDesc.Text
                    newRow.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                    newRow.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    careers.Rows.Add(newRow)
                Else
                    ' Every row returned for the code gets the new description and stamp; the code
                    ' itself never changes.
                    careers = URServices.GeneralService.GetBenchmarkbyBenchmark(m_Code)
                    For Each row In careers
                        row.Description = TxtDesc.Text
                        row.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                        row.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    Next
                End If

                URServices.GeneralService.UpdateBenchmark(careers)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        Catch ex As Exception
            ' Throw rethrows only when the policy asks for it, keeping the original stack trace.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub FormCALSAVOBenchMark_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            If m_Code <> "" Then
                ' The code is the lookup key, so it cannot be edited here.
                TxtCode.Enabled = False
                TxtCode.Text = m_Code

                Dim careers = New CalteNia.RS_GeneralService.dsGeneralCALSAVO.BenchMarkCalsavoDataTable
                careers = URServices.GeneralService.GetBenchmarkbyBenchmark(m_Code)
                ' If several rows match, the last row's description is shown; if none match, the
                ' box stays empty.
                For Each row In careers
                    TxtDesc.Text = row.Description
                Next
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
