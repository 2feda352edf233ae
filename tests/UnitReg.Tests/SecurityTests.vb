' Security group: users, roles, permissions, security policy and sessions, through the program's
' own screens; keys start with U16.
Imports System.Windows.Forms
Imports Xunit
Imports UnitReg

''' <summary>
''' Each Fact drives the program's own screens and then asserts on what those screens show: dialog
''' state, grid rows and message texts. The three private helpers each fill and save one record, so
''' a test only adds its own refused case and its read-back.
''' </summary>
Public Class SecurityTests


    ''' <summary>
    ''' The description is built as control &amp; " permission". For example, control U16CtlR gives
    ''' "U16CtlR permission", which is the text that NewRole and the ADMIN edit tick by. The
    ''' property is always Visibility, so value is the visibility the permission carries ("False" or
    ''' "True").
    ''' </summary>
    Private Shared Sub NewPermission(ByVal screen As UcHomeCALSAVOPermission, ByVal control As String, ByVal winform As String, ByVal value As String)
        Ui.WhenModal(Sub(f)
                         ' CType throws InvalidCastException if the form passed in is not
                         ' FormCALSAVOPermission, which fails the test instead of filling some
                         ' other dialog.
                         Dim d = CType(f, FormCALSAVOPermission)
                         d.TxtControlName.Text = control
                         d.TxtDesc.Text = control & " permission"
                         d.CmbWinform.Text = winform
                         d.CmbProperties.Text = "Visibility"
                         d.CmbPropertiesValue.Text = value
                         ' PermissionManagementSavesPermissionsAndListsThem expects exactly one
                         ' "Data Successfully Saved." message for each call of this helper.
                         d.BtnSave.PerformClick()
                     End Sub)
        screen.BtnNew.PerformClick()
    End Sub

    ''' <summary>New role through the role screen, ticking the permissions whose description is given.</summary>
    Private Shared Sub NewRole(ByVal screen As UcHomeCALSAVORoleManagement, ByVal role As String, ParamArray permissions() As String)
        Ui.WhenModal(Sub(f)
                         Dim d = CType(f, FormCALSAVORoleManagement)
                         d.TxtRole.Text = role
                         d.TxtDesc.Text = role & " title"
                         ' Items are matched on their Value, which is the permission's
                         ' description, not its control name. Names not found in the list are left
                         ' unticked, and with no names given nothing is ticked, as for U16R2.
                         For i As Integer = 0 To d.CmbPermission.ItemCount - 1
                             If permissions.Contains(CStr(d.CmbPermission.Items(i).Value)) Then d.CmbPermission.SetItemChecked(i, True)
                         Next
                         d.BtnSave.PerformClick()
                     End Sub)
        screen.BtnNew.PerformClick()
    End Sub

    ''' <summary>
    ''' Roles are matched on the item's Value, which is the role's description. For example,
    ''' NewRole's role U16HR is ticked by passing "U16HR title", and the seeded ADMIN role by
    ''' "Administrator". The other fields get fixed filler, and the password is typed into both
    ''' boxes so they agree.
    ''' </summary>
    Private Shared Sub NewUser(ByVal screen As UcHomeCALSAVOUserManagement, ByVal user As String, ByVal password As String, ParamArray roles() As String)
        Ui.WhenModal(Sub(f)
                         Dim d = CType(f, FormCALSAVOUserManagement)
                         d.TxtUserID.Text = user
                         d.TxtPassword1.Text = password
                         d.TxtPassword2.Text = password
                         d.TxtFirstName.Text = "First " & user
                         d.TxtLastName.Text = "Last"
                         d.TxtJobTitle.Text = "Clerk"
                         d.TxtEmail.Text = user & "@example.com"
                         d.TxtTel.Text = "0300000000"
                         d.TxtMobile.Text = "0120000000"
                         d.chkActive.Checked = True
                         For i As Integer = 0 To d.ChkRole.ItemCount - 1
                             If roles.Contains(CStr(d.ChkRole.Items(i).Value)) Then d.ChkRole.SetItemChecked(i, True)
                         Next
                         d.BtnSave.PerformClick()
                     End Sub)
        screen.BtnNew.PerformClick()
    End Sub

    <Fact>
    Public Sub PermissionManagementSavesPermissionsAndListsThem()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim screen = TheProgram.Open(Of UcHomeCALSAVOPermission)(TheProgram.Main().BBIPermission)
                   ' Joins the field's error text and the dialog's visibility with "|", so a
                   ' single assert checks both that the save was rejected and that the dialog
                   ' stayed open.
                   Dim refused As String = Nothing
                   Ui.WhenModal(Sub(f)
                                    Dim d = CType(f, FormCALSAVOPermission)
                                    d.TxtDesc.Text = "no control name"
                                    d.CmbWinform.Text = "FormU16"
                                    d.CmbProperties.Text = "Visibility"
                                    d.CmbPropertiesValue.Text = "False"
                                    d.BtnSave.PerformClick()
                                    ' This is read straight after the click, while the rejected
                                    ' dialog is still up; d.Close then dismisses it so the test
                                    ' can go on.
                                    refused = d.TxtControlName.ErrorText & "|" & d.Visible
                                    d.Close()
                                End Sub)
                   screen.BtnNew.PerformClick()
                   Assert.Equal("This value is not valid|True", refused)
                   NewPermission(screen, "U16PermA", "FormU16", "False")
                   NewPermission(screen, "U16PermB", "FormU16", "True")
                   ' Exactly two: one for each NewPermission call, and none from the refused
                   ' attempt above.
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m.Contains("Data Successfully Saved.")).Count())
                   screen.TxtSearch.Text = "U16Perm"
                   screen.BtnSearch.PerformClick()
                   ' Sorting before comparing makes the assert independent of grid order, while
                   ' the exact array still demands that the search finds only these two rows.
                   Assert.Equal({"U16PermA", "U16PermB"}, Values(screen.GridView1, "qControlName").OrderBy(Function(s) s).ToArray())
                   Assert.Contains("FormU16", Values(screen.GridView1, "Winform"))
               End Sub)
    End Sub

    <Fact>
    Public Sub RoleManagementSavesRolesWithTheirPermissions()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim main = TheProgram.Main()
                   ' The permission is made before the role screen is opened, so that NewRole can
                   ' find "U16CtlR permission" among the dialog's items.
                   NewPermission(TheProgram.Open(Of UcHomeCALSAVOPermission)(main.BBIPermission), "U16CtlR", "FormU16", "False")
                   Dim screen = TheProgram.Open(Of UcHomeCALSAVORoleManagement)(main.BBIRole)
                   Dim refused As String = Nothing
                   Ui.WhenModal(Sub(f)
                                    Dim d = CType(f, FormCALSAVORoleManagement)
                                    d.TxtDesc.Text = "no role code"
                                    d.BtnSave.PerformClick()
                                    refused = d.TxtRole.ErrorText & "|" & d.Visible
                                    d.Close()
                                End Sub)
                   screen.BtnNew.PerformClick()
                   Assert.Equal("This value is not valid|True", refused)
                   NewRole(screen, "U16R1", "U16CtlR permission")
                   NewRole(screen, "U16R2")
                   screen.TxtSearch.Text = "U16R"
                   screen.BtnSearch.PerformClick()
                   Assert.Equal({"U16R1", "U16R2"}, Values(screen.GridView1, "qRole").OrderBy(Function(s) s).ToArray())
                   ' The edit dialog shows the permission the role was given ticked.
                   screen.GridView1.FocusedRowHandle = Values(screen.GridView1, "qRole").IndexOf("U16R1")
                   ' Collects the Value of every checked item, so the assert below also fails if
                   ' any permission beyond the one given was ticked.
                   Dim ticked As New List(Of String)
                   Ui.WhenModal(Sub(f)
                                    Dim d = CType(f, FormCALSAVORoleManagement)
                                    For i As Integer = 0 To d.CmbPermission.ItemCount - 1
                                        If d.CmbPermission.Items(i).CheckState = CheckState.Checked Then ticked.Add(CStr(d.CmbPermission.Items(i).Value))
                                    Next
                                    d.Close()
                                End Sub)
                   screen.BtnEdit.PerformClick()
                   Assert.Equal({"U16CtlR permission"}, ticked.ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub UserManagementSavesUsersAndResetsAPassword()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim screen = TheProgram.Open(Of UcHomeCALSAVOUserManagement)(TheProgram.Main().BBIUser)
                   Dim refused As String = Nothing
                   Ui.WhenModal(Sub(f)
                                    Dim d = CType(f, FormCALSAVOUserManagement)
                                    d.TxtPassword1.Text = "secret1" : d.TxtPassword2.Text = "secret1"
                                    d.TxtFirstName.Text = "No" : d.TxtLastName.Text = "Id" : d.TxtJobTitle.Text = "Clerk"
                                    d.TxtEmail.Text = "x@example.com" : d.TxtTel.Text = "1" : d.TxtMobile.Text = "2"
                                    d.BtnSave.PerformClick()
                                    refused = d.TxtUserID.ErrorText & "|" & d.Visible
                                    d.Close()
                                End Sub)
                   screen.BtnNew.PerformClick()
                   Assert.Equal("This value is not valid|True", refused)
                   ' "Administrator" is the description of the seeded ADMIN role, as
                   ' SignInHidesTheRibbonItemsTheUsersRolesLack asserts; U16M2 gets no role at
                   ' all.
                   NewUser(screen, "U16M1", "secret1", "Administrator")
                   NewUser(screen, "U16M2", "secret2")
                   screen.TxtSearch.Text = "U16M"
                   screen.BtnSearch.PerformClick()
                   Assert.Equal({"U16M1", "U16M2"}, Values(screen.GridView1, "qUserID").OrderBy(Function(s) s).ToArray())
                   ' Reset Password in the edit dialog gives the user a new password, shown once.
                   screen.GridView1.FocusedRowHandle = Values(screen.GridView1, "qUserID").IndexOf("U16M1")
                   Dim roles As New List(Of String)
                   Ui.WhenModal(Sub(f)
                                    Dim d = CType(f, FormCALSAVOUserManagement)
                                    For i As Integer = 0 To d.ChkRole.ItemCount - 1
                                        If d.ChkRole.Items(i).CheckState = CheckState.Checked Then roles.Add(CStr(d.ChkRole.Items(i).Value))
                                    Next
                                    Ui.Answer(DialogResult.Yes)
                                    d.btnResetPassword.PerformClick()
                                End Sub)
                   screen.BtnEdit.PerformClick()
                   ' Only the role ticked by NewUser comes back checked in the edit dialog.
                   Assert.Equal({"Administrator"}, roles.ToArray())
                   ' Only the message's fixed start is checked, not the password that follows it.
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Password reset successfully. New password for user = "))
               End Sub)
    End Sub

    ''' <summary>
    ''' A Permission row on a ribbon item of the main window hides it, at sign-in, from a user none of
    ''' whose roles has the permission; the administrator's role is given it.
    ''' </summary>
    <Fact>
    Public Sub SignInHidesTheRibbonItemsTheUsersRolesLack()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim main = TheProgram.Main()
                   ' Puts a Permission row on the ribbon item BBISecurityPolicy of FormUnitRegMain
                   ' with visibility False. Its description becomes "BBISecurityPolicy
                   ' permission", the text ticked on the ADMIN role below.
                   NewPermission(TheProgram.Open(Of UcHomeCALSAVOPermission)(main.BBIPermission), "BBISecurityPolicy", "FormUnitRegMain", "False")
                   Dim roles = TheProgram.Open(Of UcHomeCALSAVORoleManagement)(main.BBIRole)
                   roles.TxtSearch.Text = "ADMIN"
                   roles.BtnSearch.PerformClick()
                   ' The search on "ADMIN" may list several rows, so the exact code is picked out
                   ' of them.
                   roles.GridView1.FocusedRowHandle = Values(roles.GridView1, "qRole").IndexOf("ADMIN")
                   Dim title As String = Nothing
                   Ui.WhenModal(Sub(f)
                                    Dim d = CType(f, FormCALSAVORoleManagement)
                                    title = d.TxtDesc.Text
                                    ' FindStringExact looks the item up by its whole display text,
                                    ' which NewPermission built from the control name.
                                    d.CmbPermission.SetItemChecked(d.CmbPermission.FindStringExact("BBISecurityPolicy permission"), True)
                                    d.BtnSave.PerformClick()
                                End Sub)
                   roles.BtnEdit.PerformClick()
                   ' Confirms that ADMIN's description is "Administrator", the value the user
                   ' tests tick that role by.
                   Assert.Equal("Administrator", title)
                   ' U16HR is given no permissions, so a user holding only this role lacks
                   ' BBISecurityPolicy.
                   NewRole(roles, "U16HR")
                   NewUser(TheProgram.Open(Of UcHomeCALSAVOUserManagement)(main.BBIUser), "U16UH", "secret3", "U16HR title")

                   ' The administrator signs out; the user signs in, then out; the administrator signs in again.
                   Ui.Answer(DialogResult.Yes)
                   main.Close()
                   ' Start returns Nothing when the startup handler cancels, and the NotNull
                   ' assert catches that before any property is read.
                   Dim other = TheProgram.Start("U16UH", "secret3")
                   Try
                       Assert.NotNull(other)
                       Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, other.BBISecurityPolicy.Visibility)
                       ' BBIUserSessionManagement was given no Permission row here, so it serves
                       ' as the control case that stays Always.
                       Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, other.BBIUserSessionManagement.Visibility)
                   Finally
                       ' Closing in Finally ends U16UH's window even when an assert above fails.
                       If other IsNot Nothing Then
                           Ui.Answer(DialogResult.Yes)
                           other.Close()
                       End If
                   End Try
                   ' main was closed above, so TheProgram.Main finds it disposed and starts the
                   ' administrator's session again. The item shows there because ADMIN's role was
                   ' given the permission.
                   Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, TheProgram.Main().BBISecurityPolicy.Visibility)
                   Assert.Equal(TheProgram.AdminUser, CalteNia.SecurityManager.CurrentUser.qUserID)
               End Sub)
    End Sub

    <Fact>
    Public Sub SecurityPolicySavesItsSettings()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim main = TheProgram.Main()
                   ' Each entry is "min/expiry" as the dialog showed it on opening, recorded
                   ' before any change.
                   Dim values As New List(Of String)
                   ' Sets the two settings (Nothing: only read them) and saves.
                   Dim policy = Sub(minLength As String, expiryDays As String)
                                    Ui.WhenModal(Sub(f)
                                                     Dim d = CType(f, FormSettingSecurityPolicy)
                                                     ' Controls(key) returns Nothing when no child has
                                                     ' that name, so a renamed tab or editor surfaces
                                                     ' here as a NullReferenceException.
                                                     Dim tab = d.TabMain.Controls("TabCategory2")
                                                     values.Add(tab.Controls("CtrlPasswordMinLength").Text & "/" & tab.Controls("CtrlPasswordExpiryDays").Text)
                                                     If minLength Is Nothing Then
                                                         d.Close()
                                                     Else
                                                         tab.Controls("CtrlPasswordMinLength").Text = minLength
                                                         tab.Controls("CtrlPasswordExpiryDays").Text = expiryDays
                                                         d.btnSave.PerformClick()
                                                     End If
                                                 End Sub)
                                    main.BBISecurityPolicy.PerformClick()
                                End Sub
                   policy("8", "120")
                   policy(Nothing, Nothing)
                   policy("6", "90")
                   Assert.Equal({"6/90", "8/120", "8/120"}, values.ToArray())
                   ' Two saves give two messages; the read-only open in the middle adds none.
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m.Contains("Your data has been successfully saved")).Count())
               End Sub)
    End Sub

    ''' <summary>On a machine of another culture (Thai, Buddhist years) a date setting saved unchanged loads as the same date.</summary>
    <Fact>
    Public Sub SecurityPolicyDateStaysTheSameUnderAnotherCulture()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim main = TheProgram.Main()
                   Dim shown As New List(Of Date)
                   Dim culture = Threading.Thread.CurrentThread.CurrentCulture
                   ' th-TH uses the Thai Buddhist calendar, whose years run 543 ahead of the
                   ' Gregorian count, so a date formatted and parsed under this culture can shift
                   ' if the two steps disagree.
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("th-TH")
                   Try
                       ' The first pass saves the date unchanged and the second only reads it
                       ' back, so the two entries in shown must match.
                       For Each save As Boolean In {True, False}
                           Ui.WhenModal(Sub(f)
                                            Dim d = CType(f, FormSettingSecurityPolicy)
                                            shown.Add(CType(d.TabMain.Controls("TabCategory2").Controls("CtrlU16PolicyStart"), DevExpress.XtraEditors.DateEdit).DateTime)
                                            If save Then d.btnSave.PerformClick() Else d.Close()
                                        End Sub)
                           main.BBISecurityPolicy.PerformClick()
                       Next
                   Finally
                       ' Restoring in Finally keeps the Thai culture from leaking into later tests
                       ' on the same thread.
                       Threading.Thread.CurrentThread.CurrentCulture = culture
                   End Try
                   ' VB date literals are always month/day/year whatever the culture, so the
                   ' expected value does not depend on th-TH.
                   Assert.Equal({#1/2/2026#, #1/2/2026#}, shown.ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub UserSessionManagementRemovesASession()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim main = TheProgram.Main()
                   ' A user signs in, which opens a session.
                   NewUser(TheProgram.Open(Of UcHomeCALSAVOUserManagement)(main.BBIUser), "U16US", "secret4")
                   ' The login form is shown non-modally beside the administrator's window, so
                   ' U16US gets a second session alongside the administrator's.
                   Dim login As New FormLogin
                   login.Show()
                   TheProgram.TypeLogin(login, "U16US", "secret4")
                   Dim before As New List(Of String), after As New List(Of String), machine As New List(Of String)
                   Ui.WhenModal(Sub(f)
                                    Dim d = CType(f, FormUserSessionManagement)
                                    before.AddRange(Values(d.GridUserSession, "U_ID"))
                                    d.GridUserSession.FocusedRowHandle = before.IndexOf("U16US")
                                    ' The machine shown is the name the session's address resolves to, once looked up.
                                    Dim shown As Func(Of String) = Function() CStr(Ui.Find(Of DataGridView)(d.GridControlUserSession).Rows(before.IndexOf("U16US")).Cells("GridColumnMachineName").FormattedValue)
                                    Ui.PumpUntil(Function() shown() <> "Loading...")
                                    ' Pairs the host name that DNS gives for the session's
                                    ' clientIPAddress with the name the grid shows, so the assert
                                    ' below compares the two.
                                    machine.AddRange({Net.Dns.GetHostEntry(CStr(d.GridUserSession.GetRowCellValue(before.IndexOf("U16US"), "clientIPAddress"))).HostName, shown()})
                                    Ui.Answer(DialogResult.Yes)
                                    d.btnRemoveSession.PerformClick()
                                    ' Read after the removal while the dialog is still open, so it
                                    ' reflects the grid's refreshed rows.
                                    after.AddRange(Values(d.GridUserSession, "U_ID"))
                                    d.Close()
                                End Sub)
                   main.BBIUserSessionManagement.PerformClick()
                   Assert.Contains("U16US", before)
                   Assert.Equal(machine(0), machine(1))
                   Assert.DoesNotContain("U16US", after)
                   ' Removing U16US's session leaves the administrator's own session listed.
                   Assert.Contains(TheProgram.AdminUser, after)
               End Sub)
    End Sub
End Class
