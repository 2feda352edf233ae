' Creates a new permission record or edits an existing one, holding a control name, description,
' form name and a property name/value pair, plus who last changed it and when. The caller passes a
' control name through setCode before the form loads. An empty name means a new record; otherwise
' Load fetches the matching rows to fill the fields, and Save writes the edited values back to
' those rows. Save proceeds only when dvpData validates, then sends the table to the setting
' service and closes the form.
Imports System.ComponentModel.DataAnnotations
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Imports CalteNia.RS_SettingService
Public Class FormCALSAVOPermission

    ''' <summary>
    ''' An empty string means create mode; any other value is the control name being edited, and
    ''' both Load and Save branch on it.
    ''' </summary>
    Private m_Code As String = ""

    ''' <summary>
    ''' Call this before the form loads, because Load reads m_Code only when it runs.
    ''' </summary>
    Public Sub setCode(v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            If dvpData.Validate Then
                If m_Code = "" Then
                    Dim odtPermission As New dsCISecurity.PermissionDataTable
                    Dim odrPermission As dsCISecurity.PermissionRow

                    odrPermission = odtPermission.NewPermissionRow

                    odrPermission.qControlName = TxtControlName.Text
                    odrPermission.ControlDescription = TxtDesc.Text
                    odrPermission.Winform = CmbWinform.Text
                    odrPermission.PropertiesName = CmbProperties.Text
                    odrPermission.PropertiesValue = CmbPropertiesValue.Text
                    odrPermission.LastKeyInDate = Date.Now
                    odrPermission.LastKeyInBy = SecurityManager.CurrentUser.qUserID

                    odtPermission.Rows.Add(odrPermission)
                    URServices.SettingService.UpdatePermission(odtPermission)

                    Windows.Forms.MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    Dim odtPermission As New dsCISecurity.PermissionDataTable
                    odtPermission = URServices.SettingService.GetPermissionbyControlName(m_Code)

                    ' Every row returned for the control name gets the same values. The name
                    ' itself is left as it was, since its textbox is disabled in edit mode.
                    For Each item As dsCISecurity.PermissionRow In odtPermission
                        item.ControlDescription = TxtDesc.Text
                        item.Winform = CmbWinform.Text
                        item.PropertiesName = CmbProperties.Text
                        item.PropertiesValue = CmbPropertiesValue.Text
                        item.LastKeyInDate = Date.Now
                        item.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    Next

                    URServices.SettingService.UpdatePermission(odtPermission)

                    Windows.Forms.MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

                ' Reached only after a save; if validation fails, the form stays open.
                Me.Close()
            End If
        Catch ex As Exception
            ' Rethrows only when the "PresentationPolicy" handler returns True; a bare Throw keeps
            ' the original stack trace.
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then Throw
        End Try
    End Sub

    Private Sub FormCALSAVOPermission_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            If m_Code <> "" Then
                TxtControlName.Enabled = False
                TxtControlName.Text = m_Code

                Dim odtPermission As dsCISecurity.PermissionDataTable
                odtPermission = URServices.SettingService.GetPermissionbyControlName(m_Code)

                ' If several rows match, the fields end up showing the last row's values; if none
                ' match, they keep their starting values.
                For Each item As dsCISecurity.PermissionRow In odtPermission
                    TxtDesc.Text = item.ControlDescription
                    CmbWinform.Text = item.Winform
                    CmbProperties.Text = item.PropertiesName
                    CmbPropertiesValue.Text = item.PropertiesValue
                Next
            End If
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then Throw
        End Try
    End Sub

End Class
