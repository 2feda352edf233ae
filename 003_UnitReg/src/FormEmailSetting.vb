' Edits one e-mail setting record and writes it back through GeneralService. The record holds a
' subject, five body lines, CC, attachment password, file folder, and mail server user, address,
' password, host and port. A caller passes either a client code to SetClientCode or a setting code
' to SetEmailSettngCode. Each stores the code and calls LoadData to fill the controls; with
' neither code set the form shows "NEW". BtnSave_Click uses the same two codes to choose between
' inserting a new setting and updating the existing one, so the code must be set before saving.
' Ctrl+S in the subject box makes the server fields visible, and the password box is shown only
' while the change-password box is checked.
Imports CalteNia
Imports CalteNia.URServices
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Public Class FormEmailSetting

    ''' <summary>
    ''' When non-empty, this takes priority over sEmailSettingCode in both LoadData and saving; the
    ''' setting ID is then found through the client's ClientCalsavo row. When both codes are empty,
    ''' the form works on a new setting.
    ''' </summary>
    Public sClientCode As String = ""
    Public sEmailSettingCode As String = ""
    ''' <summary>
    ''' StreamWriter opened on a path replaces any existing file there. On failure the exception
    ''' goes to the PresentationPolicy and is rethrown only when that policy asks for it, the same
    ''' pattern used throughout this form.
    ''' </summary>
    Private Sub SaveTextToFile(strData As String, FullPath As String, Optional ErrInfo As String = "")
        Try
            Dim objReader As System.IO.StreamWriter
            objReader = New System.IO.StreamWriter(FullPath)
            objReader.Write(strData)
            objReader.Close()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' A blank or whitespace-only path returns False without touching the file system.
    ''' </summary>
    Private Function FileExists(FileFullPath As String) As Boolean
        If Trim(FileFullPath) = "" Then
            FileExists = False
        Else
            Dim fi As New System.IO.FileInfo(FileFullPath)
            FileExists = fi.Exists
        End If
    End Function
    Private Sub DeleteFilePermanently(v_sFilePath As String)
        Dim fi As New System.IO.FileInfo(v_sFilePath)
        fi.Delete()
    End Sub

    ''' <summary>
    ''' The sender is the ButtonEdit whose button was clicked, and the chosen folder gets a trailing
    ''' backslash, e.g. C:\Mail becomes C:\Mail\. When no folder is selected, SelectedPath stays
    ''' empty and the text is left as it was.
    ''' </summary>
    Private Sub FolderBrowserHandler(sender As Object, e As EventArgs)
        Try
            Dim FolderDialog As New FolderBrowserDialog

            FolderDialog.ShowDialog()
            If FolderDialog.SelectedPath <> "" Then
                CType(sender, DevExpress.XtraEditors.ButtonEdit).Text = FolderDialog.SelectedPath & "\"
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' With no code set, the content and server fields are cleared, but TxtPassword is not.
    ''' Otherwise the setting ID is resolved the same way as in saving, and if no row comes back,
    ''' every control keeps its current value.
    ''' </summary>
    Private Sub LoadData()
        If sClientCode = "" And sEmailSettingCode = "" Then
            TxtqEmailSettingID.Text = "NEW"
            TxtSubject.Text = ""
            TextLine1.Text = ""
            TextLine2.Text = ""
            TextLine3.Text = ""
            TextLine4.Text = ""
            TextLine5.Text = ""
            txtEmailCc.Text = ""
            TextAttachmentPassword.Text = ""
            BtnFilePath.Text = ""
            TextEmailAddress.Text = ""
            TxtUser.Text = ""
            TxtHost.Text = ""
            TxtPort.Text = ""

        Else
            Dim v_sEmailSettingCode As String = ""
            If sClientCode <> "" Then
                v_sEmailSettingCode = UtilitiesService.GetDesc("qEmailSettingID", "ClientCalsavo", "qClientCode", sClientCode, "")
            Else
                v_sEmailSettingCode = sEmailSettingCode
            End If

            Dim dt As New RS_GeneralService.dsGeneralCALSAVO._EmailSettingDataTable
            dt = GeneralService.GetEmailSettingbyID(v_sEmailSettingCode)

            If dt.Rows.Count > 0 Then
                With dt(0)
                    TxtqEmailSettingID.Text = .qEmailSettingID
                    TxtSubject.Text = .EmailSubject
                    TextLine1.Text = .EmailLine1
                    TextLine2.Text = .EmailLine2
                    TextLine3.Text = .EmailLine3
                    TextLine4.Text = .EmailLine4
                    TextLine5.Text = .EmailLine5
                    txtEmailCc.Text = .EmailCc
                    TextAttachmentPassword.Text = .AttachmentPassword
                    BtnFilePath.Text = .EmailFilePath
                    TextEmailAddress.Text = .EmailAddress
                    TxtUser.Text = .EmailUser
                    ' The stored password is decrypted with the user name as the key, so both must
                    ' match what was used in EncryptString. A setting saved with no password has none.
                    TxtPassword.Text = DecryptString(If(.IsNull("EmailPassword"), "", .EmailPassword), .EmailUser)
                    TxtHost.Text = .EmailHost
                    ' The stored port is converted to text implicitly, e.g. 25 shows as "25".
                    TxtPort.Text = .EmailPort
                End With

            End If

        End If
    End Sub
#Region "Form Controls"
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        'Lookup Button Event Handler
        AddHandler BtnFilePath.ButtonClick, AddressOf FolderBrowserHandler
        ' Calling the handler directly applies the checkbox's starting state before the form is
        ' shown, so the password label and box match it from the start.
        ChkChangeEmailPassword_CheckedChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Puts the content fields back to their new-setting state like the first branch of LoadData,
    ''' but leaves the server fields and password untouched.
    ''' </summary>
    Private Sub init()
        TxtqEmailSettingID.Text = "NEW"
        TxtSubject.Text = ""
        TextLine1.Text = ""
        TextLine2.Text = ""
        TextLine3.Text = ""
        TextLine4.Text = ""
        TextLine5.Text = ""
        txtEmailCc.Text = ""
        TextAttachmentPassword.Text = ""
        BtnFilePath.Text = ""
    End Sub

    ''' <summary>
    ''' Only the client code is set; any earlier setting code stays stored, but the client code
    ''' still decides which setting is loaded and saved.
    ''' </summary>
    Public Sub SetClientCode(ByVal v_sClientCode As String)
        Try
            sClientCode = v_sClientCode

            LoadData()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    Public Sub SetEmailSettngCode(v_sEmailSettingCode As String)
        Try
            sEmailSettingCode = v_sEmailSettingCode
            LoadData()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub


    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click

        Try

            ' Neither code is set, so a new row is built with an ID from the "STT" running number
            ' and inserted. No client is linked to it here.
            If sClientCode = "" And sEmailSettingCode = "" Then
                Dim dt As New RS_GeneralService.dsGeneralCALSAVO._EmailSettingDataTable

                Dim dr As RS_GeneralService.dsGeneralCALSAVO._EmailSettingRow = dt.New_EmailSettingRow


                With dr
                    .qEmailSettingID = UtilitiesService.FendarenRunningNo("STT", "")
                    .EmailFilePath = BtnFilePath.Text
                    .EmailLine1 = TextLine1.Text
                    .EmailLine2 = TextLine2.Text
                    .EmailLine3 = TextLine3.Text
                    .EmailLine4 = TextLine4.Text
                    .EmailLine5 = TextLine5.Text
                    .EmailCc = txtEmailCc.Text
                    .AttachmentPassword = TextAttachmentPassword.Text
                    .EmailSubject = TxtSubject.Text
                    .EmailUser = TxtUser.Text
                    .EmailAddress = TextEmailAddress.Text
                    ' A blank password box leaves the column unset, and LoadData reads a null
                    ' password as empty.
                    If TxtPassword.Text <> "" Then .EmailPassword = EncryptString(TxtPassword.Text, TxtUser.Text)
                    .EmailHost = TxtHost.Text
                    ' Text that is not numeric, e.g. "abc" or an empty box, falls back to port 25,
                    ' while "587" is stored as typed.
                    If IsNumeric(TxtPort.Text) Then
                        .EmailPort = TxtPort.Text
                    Else
                        .EmailPort = 25
                    End If
                End With
                dt.Add_EmailSettingRow(dr)

                GeneralService.UpdateEmailSetting(dt)

                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Me.Close()
            Else
                Dim v_sEmailSettingCode As String = ""
                ' The client code wins over the setting code. The setting ID is looked up through
                ' the client's ClientCalsavo row, as in LoadData.
                If sClientCode <> "" Then
                    v_sEmailSettingCode = UtilitiesService.GetDesc("qEmailSettingID", "ClientCalsavo", "qClientCode", sClientCode, "")
                Else
                    v_sEmailSettingCode = sEmailSettingCode
                End If


                Dim dt As New RS_GeneralService.dsGeneralCALSAVO._EmailSettingDataTable
                dt = GeneralService.GetEmailSettingbyID(v_sEmailSettingCode)
                ' A client with no setting yet gets a new one under a fresh running number, and the
                ' client is linked to it.
                If dt.Rows.Count = 0 And sClientCode <> "" Then
                    Dim dr As RS_GeneralService.dsGeneralCALSAVO._EmailSettingRow = dt.New_EmailSettingRow
                    dr.qEmailSettingID = UtilitiesService.FendarenRunningNo("STT", "")
                    dt.Add_EmailSettingRow(dr)
                    Dim dtClient As RS_AccountService.dsAccount.ClientCalsavoDataTable = AccountingService.GetClientSdfbyClientCode(sClientCode)
                    ' Every ClientCalsavo row returned for the client is pointed at the new
                    ' setting ID.
                    For Each drClient As RS_AccountService.dsAccount.ClientCalsavoRow In dtClient
                        drClient("qEmailSettingID") = dr.qEmailSettingID
                    Next
                    ' The client rows are written before the new setting row, which is only saved
                    ' by the UpdateEmailSetting call below.
                    AccountingService.UpdateClientCalsavo(dtClient)
                End If

                ' This row is either the loaded setting or the blank row just created for the
                ' client, and both are filled from the same controls.
                If dt.Rows.Count > 0 Then
                    With dt(0)
                        .EmailFilePath = BtnFilePath.Text
                        .EmailLine1 = TextLine1.Text
                        .EmailLine2 = TextLine2.Text
                        .EmailLine3 = TextLine3.Text
                        .EmailLine4 = TextLine4.Text
                        .EmailLine5 = TextLine5.Text
                        .EmailCc = txtEmailCc.Text
                        .AttachmentPassword = TextAttachmentPassword.Text
                        .EmailSubject = TxtSubject.Text
                        .EmailUser = TxtUser.Text
                        .EmailAddress = TextEmailAddress.Text
                        ' A blank box keeps the stored encrypted password. A typed one is
                        ' encrypted with the user name being saved, which is the key LoadData
                        ' later decrypts with, so the two must stay in step.
                        If TxtPassword.Text <> "" Then .EmailPassword = EncryptString(TxtPassword.Text, TxtUser.Text)
                        .EmailHost = TxtHost.Text
                        If IsNumeric(TxtPort.Text) Then
                            .EmailPort = TxtPort.Text
                        Else
                            .EmailPort = 25
                        End If
                    End With
                End If

                GeneralService.UpdateEmailSetting(dt)

                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Me.Close()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub TxtSubject_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtSubject.KeyDown
        ' The fields are only revealed, never hidden again, by this form; the Visible check makes
        ' repeated presses do nothing.
        If e.Control And e.KeyCode = Keys.S And Not TxtUser.Visible Then
            TxtUser.Visible = True
            TxtHost.Visible = True
            TxtPort.Visible = True
            TextEmailAddress.Visible = True
            LabelUser.Visible = True
            LabelEmailAdd.Visible = True
            LabelHost.Visible = True
            LabelPort.Visible = True
            ChkChangeEmailPassword.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' ChkShowPassword is hidden in both branches, so from this form's code the user cannot unmask
    ''' the password.
    ''' </summary>
    Private Sub ChkChangeEmailPassword_CheckedChanged(sender As Object, e As EventArgs) Handles ChkChangeEmailPassword.CheckedChanged
        If ChkChangeEmailPassword.Checked = True Then
            LabelPassword.Visible = True
            TxtPassword.Visible = True
            ChkShowPassword.Visible = False
        Else
            LabelPassword.Visible = False
            TxtPassword.Visible = False
            ChkShowPassword.Visible = False
        End If
    End Sub

    Private Sub ChkShowPassword_CheckedChanged(sender As Object, e As EventArgs) Handles ChkShowPassword.CheckedChanged
        If ChkShowPassword.Checked Then
            ' Clearing the password character shows the text as typed; "*" masks it again.
            TxtPassword.Properties.PasswordChar = ""
        Else
            TxtPassword.Properties.PasswordChar = "*"
        End If
    End Sub

#End Region
End Class
