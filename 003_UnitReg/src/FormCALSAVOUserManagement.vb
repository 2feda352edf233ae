' Creates a new user account or edits an existing one, together with the user's role assignments,
' and can reset an existing user's password to a random value. setCode must be called before the
' form loads, because m_Code picks the mode: Init and the Load handler read it to clear the
' controls and then either fill defaults or load the stored user and tick that user's roles. The
' save handler reads m_Code again. For a new user it inserts the user row and then one role row
' per ticked role. For an existing user it updates the user row and replaces all of the user's
' role rows. The reset button hashes a password from GeneratePassword, saves it, and shows the
' plain value once.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports ValmeLor
Imports CalteNia
Imports CalteNia.RS_SettingService

Public Class FormCALSAVOUserManagement
    ''' <summary>
    ''' An empty string means new-user mode in Init, Load and Save. Any other value is used as the
    ''' ID of the user being edited and is passed to the GetUserByID, GetUserRolebyUser and
    ''' GetUserRoleViewbyUserID lookups.
    ''' </summary>
    Private m_Code As String = ""
    ''' <summary>
    ''' Set only in Init and only in edit mode, so it stays False when a new user is being created.
    ''' When True, Save skips the password validator, and Load shows "N/A" for an empty password,
    ''' job title or telephone.
    ''' </summary>
    Private usingFendarenServerAuthentication As Boolean = False

    ''' <summary>
    ''' Has to run before the form's Load event, because Init and the Load handler branch on m_Code
    ''' at that point.
    ''' </summary>
    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' OrElse reads the flag only when password validation fails. With server
            ' authentication on, the password boxes can hold "N/A" placeholders and must not block
            ' the save.
            If dvpPassword.Validate OrElse usingFendarenServerAuthentication Then
                If dvpData.Validate() Then
                    ' Empty m_Code is the insert path. The other branch updates the user and
                    ' rebuilds the roles of the existing user.
                    If m_Code = "" Then
                        Dim tblUser As New dsCISecurity._UsersDataTable
                        Dim rowUser As dsCISecurity._UsersRow = tblUser.New_UsersRow

                        With rowUser
                            .qUserID = TxtUserID.Text
                            ' The row receives the value HashPassword computes from the typed
                            ' password and the user ID, never the plain text.
                            .Password = URServices.SettingService.HashPassword(TxtPassword1.Text, TxtUserID.Text)
                            .FirstName = TxtFirstName.Text
                            .LastName = TxtLastName.Text
                            .JobTitle = TxtJobTitle.Text
                            .Email = TxtEmail.Text
                            .Tel = TxtTel.Text
                            .Mobile = TxtMobile.Text
                            .WrongPasswordCount = TxtWpc.Text
                            .CreatedDate = DateTime.Now
                            .qCompanyID = g_CurrentCompanyID
                            ' Locked and Active compare CheckState with Checked, so an
                            ' Indeterminate box is stored as False. The other flags below use the
                            ' Checked property.
                            If chkLocked.CheckState = CheckState.Checked Then
                                .Locked = True
                            Else
                                .Locked = False
                            End If
                            If chkActive.CheckState = CheckState.Checked Then
                                .Active = True
                            Else
                                .Active = False
                            End If
                            .Dormant = chkDormant.Checked
                            .Suspend = chkSuspend.Checked
                            .PasswordExpiry = chkPasswordExpiry.Checked
                            .Reset = chkResetPass.Checked
                            .LastPasswordChange = txtLpc.Text
                            .StartDate = dtStartDate.DateTime
                            .EndDate = dtEndDate.DateTime
                            .LastLogin = txtLastLogin.Text
                            .LastKeyInDate = DateTime.Now
                            .LastKeyInBy = SecurityManager.CurrentUser.qUserID
                        End With

                        ' The user row is saved before any role rows. In the edit path the order
                        ' is reversed: roles are saved first and the user row afterwards.
                        tblUser.Rows.Add(rowUser)
                        Call URServices.SettingService.Update_User(tblUser)

                        'User Role Insert
                        For i As Integer = 0 To ChkRole.Items.Count - 1
                            ' Each ticked title gets its own table and its own UpdateUserRole
                            ' call, so a failure part-way through stops at the roles not yet
                            ' reached.
                            If ChkRole.Items(i).CheckState = CheckState.Checked Then
                                Dim v_Role As String = ChkRole.Items(i).Value.ToString
                                Dim tblUserRole As New dsCISecurity.UserRoleDataTable
                                Dim tblRole As New dsCISecurity.RoleDataTable
                                ' The checklist shows role titles, so each title is mapped back to
                                ' its role key here.
                                tblRole = URServices.SettingService.GetRolebyTitle(v_Role)
                                Dim rowUserRole As dsCISecurity.UserRoleRow = tblUserRole.NewUserRoleRow

                                With rowUserRole
                                    .qUserID = TxtUserID.Text
                                    ' If the lookup returns several rows, the last row's qRole
                                    ' wins. If it returns none, qRole is never assigned.
                                    For Each rowRole As dsCISecurity.RoleRow In tblRole
                                        .qRole = rowRole.qRole
                                    Next
                                End With

                                tblUserRole.Rows.Add(rowUserRole)
                                Call URServices.SettingService.UpdateUserRole(tblUserRole)
                            End If
                        Next

                        MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else

                        ' TxtUserID is disabled in edit mode and holds m_Code, so this lookup and
                        ' the role rows built below refer to the same user.
                        Dim tblUser As New dsCISecurity._UsersDataTable
                        tblUser = URServices.SettingService.GetUserByID(m_Code)
                        ' The password column is deliberately not touched on edit. The stored hash
                        ' changes only through the reset button.
                        For Each rowUser As dsCISecurity._UsersRow In tblUser
                            With rowUser
                                .FirstName = TxtFirstName.Text
                                .LastName = TxtLastName.Text
                                .JobTitle = TxtJobTitle.Text
                                .Email = TxtEmail.Text
                                .Tel = TxtTel.Text
                                .Mobile = TxtMobile.Text
                                .WrongPasswordCount = TxtWpc.Text
                                .qCompanyID = g_CurrentCompanyID
                                If chkLocked.CheckState = CheckState.Checked Then
                                    .Locked = True
                                Else
                                    .Locked = False
                                End If
                                If chkActive.CheckState = CheckState.Checked Then
                                    .Active = True
                                Else
                                    .Active = False
                                End If
                                .Dormant = chkDormant.Checked
                                .Suspend = chkSuspend.Checked
                                .PasswordExpiry = chkPasswordExpiry.Checked
                                .Reset = chkResetPass.Checked
                                .LastPasswordChange = txtLpc.Text
                                .StartDate = dtStartDate.DateTime
                                .EndDate = dtEndDate.DateTime
                                .LastLogin = txtLastLogin.Text
                                .LastKeyInDate = DateTime.Now
                                .LastKeyInBy = SecurityManager.CurrentUser.qUserID
                            End With
                        Next

                        ' All existing role rows are marked deleted and saved first, so the ticked
                        ' list replaces the stored roles instead of merging with them; unticking a
                        ' role removes it.
                        Dim tblUserRole As New dsCISecurity.UserRoleDataTable
                        tblUserRole = URServices.SettingService.GetUserRolebyUser(m_Code)
                        For Each row As dsCISecurity.UserRoleRow In tblUserRole
                            row.Delete()
                        Next
                        URServices.SettingService.UpdateUserRole(tblUserRole)

                        'User Role Insert
                        For i As Integer = 0 To ChkRole.Items.Count - 1
                            If ChkRole.Items(i).CheckState = CheckState.Checked Then
                                Dim v_Role As String = ChkRole.Items(i).Value.ToString
                                Dim v_tblUserRole As New dsCISecurity.UserRoleDataTable
                                Dim tblNewRole As New dsCISecurity.RoleDataTable

                                tblNewRole = URServices.SettingService.GetRolebyTitle(v_Role)


                                Dim rowUserRole As dsCISecurity.UserRoleRow = v_tblUserRole.NewUserRoleRow

                                With rowUserRole
                                    ' Uses TxtUserID.Text, which Load set to m_Code and disabled,
                                    ' so the rebuilt roles attach to the edited user.
                                    .qUserID = TxtUserID.Text
                                    For Each rowRole As dsCISecurity.RoleRow In tblNewRole
                                        .qRole = rowRole.qRole
                                    Next
                                End With

                                v_tblUserRole.Rows.Add(rowUserRole)
                                Call URServices.SettingService.UpdateUserRole(v_tblUserRole)
                            End If
                        Next

                        'Insert Or Update retreive User
                        URServices.SettingService.Update_User(tblUser)
                        MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                    ' The form closes only after a save finishes. An exception jumps to the Catch
                    ' and leaves the form open with its inputs intact.
                    Me.Close()

                End If
            End If

        Catch ex As Exception
            ' The "PresentationPolicy" exception policy decides the outcome: when HandleException
            ' returns True, Throw re-raises the original exception with its stack, otherwise it is
            ' swallowed here.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub FormCALSAVOUserManagement_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Init runs first so that controls are cleared and the authentication flag is set
            ' before any branch below reads them.
            Init()
            If m_Code = "" Then

                'User Role 
                Dim tblRole As New dsCISecurity.RoleDataTable
                tblRole = URServices.SettingService.GetAllRole()
                ' In new-user mode every role is listed unticked, using the Title column as the
                ' item value that Save later looks up.
                For Each rowRole In tblRole.Rows
                    Dim v_role As CheckState = CheckState.Unchecked
                    ChkRole.Items.Add(rowRole("Title"), v_role)
                Next

                ' Defaults come from the server clock rather than the local machine's clock.
                Dim dtserver As DateTime = URServices.SecurityService.GetServerTime()

                txtLastLogin.Text = dtserver
                txtLpc.Text = dtserver
                ' A new account starts with a wrong-password count of zero.
                TxtWpc.Text = 0

                dtStartDate.DateTime = dtserver
                ' The end date defaults to the far-future date, leaving the account open-ended
                ' unless changed.
                dtEndDate.DateTime = ClassCommonLib.ConvertStrToDate("1-Jan-9999")

            Else
                ' In edit mode the ID and both password boxes are disabled; the save handler's
                ' edit path also never writes the password.
                TxtUserID.Enabled = False
                TxtPassword1.Enabled = False
                TxtPassword2.Enabled = False

                TxtUserID.Text = m_Code
                Dim tblUser As New dsCISecurity._UsersDataTable
                tblUser = URServices.SettingService.GetUserByID(m_Code)
                ' If no row matches m_Code, the fields keep the blank values set by Init.
                For Each rowUser As dsCISecurity._UsersRow In tblUser
                    If usingFendarenServerAuthentication Then
                        If String.IsNullOrEmpty(rowUser.Password) Then
                            TxtPassword1.Text = "N/A"
                            TxtPassword2.Text = "N/A"
                        Else
                            ' The stored password value, which Save writes as a hash, is copied
                            ' into both password boxes.
                            TxtPassword1.Text = rowUser.Password
                            TxtPassword2.Text = rowUser.Password
                        End If
                        If String.IsNullOrEmpty(rowUser.JobTitle) Then
                            TxtJobTitle.Text = "N/A"
                        Else
                            TxtJobTitle.Text = rowUser.JobTitle
                        End If
                        If String.IsNullOrEmpty(rowUser.Tel) Then
                            TxtTel.Text = "N/A"
                        Else
                            TxtTel.Text = rowUser.Tel
                        End If

                    Else
                        TxtPassword1.Text = rowUser.Password
                        TxtPassword2.Text = rowUser.Password
                        TxtJobTitle.Text = rowUser.JobTitle
                        TxtTel.Text = rowUser.Tel
                    End If
                    TxtFirstName.Text = rowUser.FirstName
                    TxtLastName.Text = rowUser.LastName
                    TxtEmail.Text = rowUser.Email
                    TxtMobile.Text = rowUser.Mobile
                    TxtWpc.Text = rowUser.WrongPasswordCount
                    If rowUser.Locked Then
                        chkLocked.CheckState = CheckState.Checked
                    Else
                        chkLocked.CheckState = CheckState.Unchecked
                    End If
                    If rowUser.Active Then
                        chkActive.CheckState = CheckState.Checked
                    Else
                        chkActive.CheckState = CheckState.Unchecked
                    End If

                    chkDormant.Checked = rowUser.Dormant
                    chkSuspend.Checked = rowUser.Suspend
                    chkPasswordExpiry.Checked = rowUser.PasswordExpiry
                    chkResetPass.Checked = rowUser.Reset
                    txtLpc.Text = rowUser.LastPasswordChange

                    dtStartDate.DateTime = rowUser.StartDate
                    dtEndDate.DateTime = rowUser.EndDate

                    txtLastLogin.Text = rowUser.LastLogin

                Next

                'User Role 
                Dim tblRole As New dsCISecurity.RoleDataTable
                tblRole = URServices.SettingService.GetAllRole()
                ' GetUserRoleViewbyUserID is called again for every role. A role is ticked when
                ' any view row with a non-null Title matches its title.
                For Each rowRole In tblRole
                    Dim v_role As CheckState = CheckState.Unchecked

                    Dim tblView As New dsCISecurity.v_UserRoleDataTable
                    tblView = URServices.SettingService.GetUserRoleViewbyUserID(m_Code)
                    For Each rowView In tblView
                        ' The DBNull check comes before the typed Title property, because that
                        ' property throws on a null column.
                        If Not rowView.Item("Title") Is DBNull.Value Then
                            If rowRole.Title = rowView.Title Then
                                v_role = CheckState.Checked
                            End If
                        End If

                    Next

                    ChkRole.Items.Add(rowRole("Title"), v_role)
                Next
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Resets the entry controls and sets up the reset button for the current mode. It is the only
    ''' place the server-authentication flag is assigned.
    ''' </summary>
    Private Sub Init()
        ' The arrays are typed Object, so .Text and .Checked below are resolved by late binding at
        ' run time.
        For Each ctl In New Object() {TxtUserID, TxtPassword1, TxtPassword2, TxtFirstName, _
                                       TxtLastName, TxtJobTitle, TxtEmail, _
                                       TxtMobile, TxtTel}
            ctl.Text = ""
        Next

        For Each ctl In New Object() {chkLocked, chkActive, chkDormant,
                                       chkPasswordExpiry, chkResetPass, chkSuspend}
            ctl.Checked = False
        Next

        If m_Code = "" Then
            btnResetPassword.Visible = False
        Else
            btnResetPassword.Visible = True
            ' Queried only in edit mode. When it is on, resetting is disabled with a tooltip,
            ' because the password is not managed here.
            usingFendarenServerAuthentication = URServices.UtilitiesService.UseFendarenServerAuthentication()
            If usingFendarenServerAuthentication Then
                btnResetPassword.Enabled = False
                btnResetPassword.ShowToolTips = True
                btnResetPassword.ToolTip = "Server setting using authentication from OnePortFolio system, please login to OnePortFolio to reset password."
            Else
                btnResetPassword.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Force password change for the selected user.
    ''' </summary>
    Private Sub btnResetPassword_Click(sender As Object, e As EventArgs) Handles btnResetPassword.Click

        Dim result As Integer = MessageBox.Show("Confirm Reset Password for User : " + TxtUserID.Text + "? " + Environment.NewLine + "A random password will be generated.", "Reset Password", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        ' Answering No leaves the user untouched and the form open.
        If result = DialogResult.No Then : Exit Sub : End If

        'Retrieve Data by ID 
        Dim tblUser As New dsCISecurity._UsersDataTable
        ' The user is re-read from the database by the ID box rather than built from the form's
        ' fields, so unsaved edits on the form are not included.
        tblUser = URServices.SettingService.GetUserByID(TxtUserID.Text)

        ' With zero rows an error message is shown. With rows present, only the first row is
        ' changed.
        If tblUser.Count > 0 Then
            'Update : generate random password
            Try
                Dim password As String = GeneratePassword()
                tblUser(0).Password = URServices.SettingService.HashPassword(password, TxtUserID.Text)
                ' The reset also clears the wrong-password count, unlocks the account and sets
                ' Reset to True.
                tblUser(0).WrongPasswordCount = 0
                tblUser(0).LastKeyInDate = DateTime.Now
                tblUser(0).LastKeyInBy = SecurityManager.CurrentUser.qUserID
                tblUser(0).LastPasswordChange = DateTime.Now
                tblUser(0).Locked = False
                tblUser(0).Reset = True ' Force user to change password

                'Insert Or Update retreive User
                URServices.SettingService.Update_User(tblUser)

                ' This message is the only place the plain password appears; only its hash was
                ' saved.
                MessageBox.Show("Password reset successfully. New password for user = " + password, "Password Reset", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()

            Catch ex As Exception
                ' Errors here are shown directly in a message box instead of going through the
                ' exception policy used by Save and Load.
                MessageBox.Show(ex.Message, "Error reset password", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            MessageBox.Show("User " + TxtUserID.Text + " not found in database.", "Error reset password", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Builds a random alphanumeric password from a 62-character alphabet. The length is the
    ''' company's PasswordMinLength setting, raised to at least 6.
    ''' </summary>
    Private Function GeneratePassword() As String
        Dim lCharCodes As List(Of Integer) = New List(Of Integer)
        ' The alphabet holds 10 digits at indexes 0–9, a–z at 10–35 and A–Z at 36–61.
        For i As Integer = Asc("0") To Asc("9")
            lCharCodes.Add(i)
        Next
        For i As Integer = Asc("a") To Asc("z")
            lCharCodes.Add(i)
        Next
        For i As Integer = Asc("A") To Asc("Z")
            lCharCodes.Add(i)
        Next

        Dim rand As System.Security.Cryptography.RandomNumberGenerator = System.Security.Cryptography.RandomNumberGenerator.Create()
        ' Bounds 0 to 3 give four bytes, exactly what BitConverter.ToUInt32 reads.
        Dim randomBytes(3) As Byte
        Dim sb As New System.Text.StringBuilder
        Dim pInt As Integer
        Dim passMinLength As Integer

        passMinLength = URServices.UtilitiesService.GetCompanySetting("PasswordMinLength")
        ' A setting of 4 yields a 6-character password. A setting of 10 yields 10 characters.
        If passMinLength < 6 Then
            passMinLength = 6
        End If

        For x As Integer = 1 To passMinLength
            rand.GetBytes(randomBytes)
            ' The unsigned 32-bit value is reduced modulo 62 to pick an index. For example, 100
            ' Mod 62 = 38, which selects "C".
            pInt = CInt(BitConverter.ToUInt32(randomBytes, 0) Mod CUInt(lCharCodes.Count))
            sb.Append(Chr(lCharCodes(pInt)))
        Next

        Return sb.ToString
    End Function
End Class
