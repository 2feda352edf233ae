' Creates or edits a plan record, made of a code and a description, through the general service.
' The caller sets the code with setCode before the form loads: an empty code means create mode,
' and any other code means edit mode. In edit mode, Load locks the code box and fills in the
' description, and Save updates the fetched rows instead of adding one. Both handlers pass
' exceptions to the "PresentationPolicy" handler and rethrow when it says to.
Imports CalteNia
Imports CalteNia.RS_GeneralService.dsGeneralCALSAVO

Public Class FormCALSAVOPlan
    ''' <summary>
    ''' An empty string marks create mode; any other value is the code of an existing plan.
    ''' </summary>
    Private m_Code As String = ""

    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            If dvpData.Validate Then
                Dim m_dtTable As New PlanCalsavoDataTable

                ' The typed code is looked up first, so a duplicate is rejected before a new row
                ' is built.
                If m_Code = "" Then
                    m_dtTable = URServices.GeneralService.GetPlanSdfbyPlanCode(TxtCode.Text)
                    If m_dtTable.Rows.Count >= 1 Then
                        MessageBox.Show(TxtCode.Text & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                    Dim m_Row As PlanCalsavoRow = m_dtTable.NewPlanCalsavoRow

                    m_Row.qPlanCode = TxtCode.Text
                    m_Row.Description = TxtDesc.Text
                    m_Row.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
                    m_Row.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    m_dtTable.Rows.Add(m_Row)
                Else
                    m_dtTable = URServices.GeneralService.GetPlanSdfbyPlanCode(m_Code)

                    ' Each fetched row gets the new description and audit stamp; if none match, no
                    ' row is edited but success is still reported.
                    For Each row As PlanCalsavoRow In m_dtTable

                        row.Description = TxtDesc.Text
                        row.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
                        row.LastKeyInBy = SecurityManager.CurrentUser.qUserID

                    Next
                End If

                URServices.GeneralService.UpdatePlanCalsavo(m_dtTable)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()

            End If
        Catch ex As Exception
            If (Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try

    End Sub

    Private Sub FormCALSAVOPlan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' setCode must run before the form loads, or the form opens in create mode.
            If m_Code <> "" Then
                TxtCode.Enabled = False
                TxtCode.Text = m_Code
                Dim m_dtTable As New PlanCalsavoDataTable

                m_dtTable = URServices.GeneralService.GetPlanSdfbyPlanCode(m_Code)

                ' When several rows match, the last one's description stays in the box.
                For Each row As PlanCalsavoRow In m_dtTable
                    TxtDesc.Text = row.Description
                Next

            End If
        Catch ex As Exception
            If (Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub
End Class
