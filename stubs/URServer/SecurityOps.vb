' Part of the stand-in for the application server (URServer): SecurityService and SettingService
' operations with rules of their own (sign-in, passwords, settings, form permissions).
Imports System.Security.Cryptography
Imports System.Text
Imports CalteNia.RS_SecurityService

Partial Public Module SecurityOps

    Public Function GetServerTime(ByVal c As OpCall) As Object
        Return Now
    End Function

    Public Function Authentication(ByVal c As OpCall) As Object
        Return Authenticate(c)
    End Function

    ''' <summary>There is no domain controller here: the user is checked against the store.</summary>
    Public Function AuthenticationByDomain(ByVal c As OpCall) As Object
        Return Authenticate(c)
    End Function

    ''' <summary>
    ''' Decodes the AuthenticationString (base64 of UTF-8 "user|password", as
    ''' CalteNia.SecurityManager.BuildAuthenticationString builds it) and checks the stored user: the
    ''' flags on the user first (locked, inactive, suspended, dormant, validity period), then the
    ''' password. A wrong password counts up WrongPasswordCount and locks the user when it reaches the
    ''' MaxWrongPasswordCount setting; a right one clears it and records LastLogin. Reset, or an
    ''' expired password (PasswordExpiry with PasswordExpiryDays passed), answers PasswordExpired.
    ''' </summary>
    Private Function Authenticate(ByVal c As OpCall) As ClassSecurityAuthenticationResult
        Dim text As String
        Try
            text = Encoding.UTF8.GetString(Convert.FromBase64String(c.Str("AuthenticationString")))
        Catch ex As FormatException
            text = ""
        End Try
        Dim cut As Integer = text.IndexOf("|"c)
        Dim userId As String = If(cut < 0, "", text.Substring(0, cut).Trim())
        Dim password As String = If(cut < 0, "", text.Substring(cut + 1))
        Dim users As DataTable = Store.Query(New DataTable("_Users"), "SELECT * FROM [_Users] WHERE qUserID = @p0 COLLATE NOCASE", userId)
        Dim result As ClassSecurityAuthenticationResult
        If users.Rows.Count = 0 Then
            result = ClassSecurityAuthenticationResult.WrongUserPass
        Else
            Dim u As DataRow = users.Rows(0)
            userId = CStr(u("qUserID"))
            If Flag(u, "Locked") Then
                result = ClassSecurityAuthenticationResult.UserLocked
            ElseIf Not Flag(u, "Active") Then
                result = ClassSecurityAuthenticationResult.UserInActive
            ElseIf Flag(u, "Suspend") Then
                result = ClassSecurityAuthenticationResult.Suspended
            ElseIf Flag(u, "Dormant") Then
                result = ClassSecurityAuthenticationResult.Dormant
            ElseIf (Not IsDBNull(u("StartDate")) AndAlso Now < CDate(u("StartDate"))) OrElse (Not IsDBNull(u("EndDate")) AndAlso Now > CDate(u("EndDate"))) Then
                result = ClassSecurityAuthenticationResult.UserNotInValidPeriod
            ElseIf Not String.Equals(CStr(If(IsDBNull(u("Password")), "", u("Password"))), HashPassword(password, userId)) Then
                Dim wrong As Integer = If(IsDBNull(u("WrongPasswordCount")), 0, CInt(u("WrongPasswordCount"))) + 1
                Dim max As Integer = CInt(Val(Setting("MaxWrongPasswordCount")))
                Store.Execute("UPDATE [_Users] SET WrongPasswordCount = @p0, Locked = @p1 WHERE qUserID = @p2", wrong, max > 0 AndAlso wrong >= max, userId)
                result = ClassSecurityAuthenticationResult.WrongUserPass
            Else
                Store.Execute("UPDATE [_Users] SET WrongPasswordCount = 0, LastLogin = @p0 WHERE qUserID = @p1", Now, userId)
                Dim days As Integer = CInt(Val(Setting("PasswordExpiryDays")))
                Dim expired As Boolean = Flag(u, "PasswordExpiry") AndAlso days > 0 AndAlso
                                         (IsDBNull(u("LastPasswordChange")) OrElse CDate(u("LastPasswordChange")).AddDays(days) < Now)
                result = If(Flag(u, "Reset") OrElse expired, ClassSecurityAuthenticationResult.PasswordExpired, ClassSecurityAuthenticationResult.Authorized)
            End If
        End If
        WriteLog(result.ToString(), userId, c.Str("v_sIPAddress"), c.Str("v_sMachineName"))
        c.SetOut("r_sErrMesg", If(result = ClassSecurityAuthenticationResult.Authorized, "", result.ToString()))
        Return result
    End Function

    Private Function Flag(ByVal r As DataRow, ByVal column As String) As Boolean
        Return r.Table.Columns.Contains(column) AndAlso Not IsDBNull(r(column)) AndAlso CBool(r(column))
    End Function

    Private Sub WriteLog(ByVal result As String, ByVal userId As String, ByVal ip As String, ByVal machine As String)
        Store.Execute("INSERT INTO UserAuthenticationLog (UserID, Result, IPAddress, MachineName, LogDate) VALUES (@p0, @p1, @p2, @p3, @p4)",
                      userId, result, ip, machine, Now)
    End Sub

    ''' <summary>Records a session event the client reports (sign-out, session closed, ...).</summary>
    Public Function Update_UserAuthenticationLog(ByVal c As OpCall) As Object
        WriteLog(c.Arg("v_AuthenticationResult").ToString(), c.Str("v_sUserID"), c.Str("v_sIPAddress"), c.Str("v_sMachineName"))
        Return Nothing
    End Function

    ''' <summary>
    ''' The Permission rows of the form that none of the user's roles grants (RolePermission through
    ''' UserRole): the client applies their PropertiesName = PropertiesValue (e.g. Visibility False).
    ''' </summary>
    Public Function GetUserFormPermission(ByVal c As OpCall) As Object
        Return Store.Query(New DataTable("Permission"),
            "SELECT P.qControlName, P.PropertiesName, P.PropertiesValue FROM Permission P WHERE P.Winform = @p1 COLLATE NOCASE AND P.qControlName NOT IN " &
            "(SELECT RP.qControlName FROM RolePermission RP INNER JOIN UserRole UR ON UR.qRole = RP.qRole WHERE UR.qUserID = @p0 COLLATE NOCASE)",
            c.Str("v_sUserID"), c.Str("v_sWinform"))
    End Function

    ''' <summary>The stored form of a password: SHA-256 of key (the user id, lower case) and password, base64.</summary>
    Public Function HashPassword(ByVal password As String, ByVal key As String) As String
        Using sha As SHA256 = SHA256.Create()
            Return Convert.ToBase64String(sha.ComputeHash(Encoding.UTF8.GetBytes(If(key, "").ToLowerInvariant() & "|" & If(password, ""))))
        End Using
    End Function

    ''' <summary>S_Value of the _Setting row named name ("" when there is none).</summary>
    Public Function Setting(ByVal name As String) As String
        Dim v As Object = Store.Scalar("SELECT S_Value FROM [_Setting] WHERE S_Name = @p0 COLLATE NOCASE", name)
        Return If(v Is Nothing OrElse IsDBNull(v), "", CStr(v))
    End Function

End Module

Partial Public Module SettingOps

    Public Function HashPassword(ByVal c As OpCall) As Object
        Return SecurityOps.HashPassword(c.Str("passwordToHash"), c.Str("key"))
    End Function

    ''' <summary>False when the old password is not the stored one; else stores the new one.</summary>
    Public Function User_ChangePassword(ByVal c As OpCall) As Object
        Dim userId As String = c.Str("userId")
        Dim stored As Object = Store.Scalar("SELECT Password FROM [_Users] WHERE qUserID = @p0 COLLATE NOCASE", userId)
        If stored Is Nothing OrElse IsDBNull(stored) OrElse CStr(stored) <> SecurityOps.HashPassword(c.Str("oldPassword"), userId) Then Return False
        Store.Execute("UPDATE [_Users] SET Password = @p0, LastPasswordChange = @p1, Reset = @p2, WrongPasswordCount = 0 WHERE qUserID = @p3 COLLATE NOCASE",
                      SecurityOps.HashPassword(c.Str("newPassword"), userId), Now, False, userId)
        Return True
    End Function

    ''' <summary>The settings whose category has SC_Type = sType (GLOBAL, SECURITY, OTHER ...).</summary>
    Public Function GetSettingBySettingType(ByVal c As OpCall) As Object
        Return Store.Query(CType(c.NewResult(), DataTable),
            "SELECT S.* FROM [_Setting] S INNER JOIN [_SettingCategory] C ON C.SC_ID = S.S_SC_ID WHERE C.SC_Type = @p0 COLLATE NOCASE OR (@p0 = 'OTHER' AND C.SC_Type = 'GLOBAL')", c.Str("sType"))
    End Function

    ''' <summary>
    ''' The open sessions: each user and address whose latest sign-in log entry is a successful
    ''' sign-in (not followed by a sign-out, a closed session or a removal).
    ''' </summary>
    Public Function Get_UserSessions(ByVal c As OpCall) As Object
        Dim open As DataTable = Store.Query(New DataTable("Sessions"),
            "SELECT L.UserID, L.IPAddress, L.LogDate FROM UserAuthenticationLog L WHERE L.qLogID = (SELECT MAX(M.qLogID) FROM UserAuthenticationLog M " &
            "WHERE M.UserID = L.UserID AND M.IPAddress IS L.IPAddress) AND L.Result IN (@p0, @p1) ORDER BY L.UserID",
            ClassSecurityAuthenticationResult.Authorized.ToString(), ClassSecurityAuthenticationResult.PasswordExpired.ToString())
        Return open.Rows.Cast(Of DataRow)().Select(Function(r) New CalteNia.RS_SettingService.UserSecurityInfo With {
            .U_ID = CStr(r("UserID")), .clientIPAddress = If(IsDBNull(r("IPAddress")), "", CStr(r("IPAddress"))),
            .LastAuthenticationTime = CDate(r("LogDate")), .LastAuthenticationTimeSpecified = True,
            .LastAccess = CDate(r("LogDate")), .LastAccessSpecified = True}).ToArray()
    End Function

    ''' <summary>Ends a user's session at an address (logged as Logout); False when none was open.</summary>
    Public Function RemoveUserSession(ByVal c As OpCall) As Object
        Dim sessions = CType(Get_UserSessions(c), CalteNia.RS_SettingService.UserSecurityInfo())
        If Not sessions.Any(Function(s) s.U_ID.Equals(c.Str("UserId"), StringComparison.OrdinalIgnoreCase) AndAlso s.clientIPAddress = c.Str("clientIpAddress")) Then Return False
        Store.Execute("INSERT INTO UserAuthenticationLog (UserID, Result, IPAddress, MachineName, LogDate) VALUES (@p0, @p1, @p2, @p3, @p4)",
                      c.Str("UserId"), ClassSecurityAuthenticationResult.Logout.ToString(), c.Str("clientIpAddress"), "", Now)
        Return True
    End Function

    ''' <summary>The permissions given to a role (the request's id is the role).</summary>
    Public Function GetRolePermissionbyID(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable), "qRole = @p0 COLLATE NOCASE", c.Str("v_sID"))
    End Function

    ''' <summary>
    ''' Gives each role a RoleReportPermission row (not allowed) for every report it has none for, so
    ''' the role screen lists them all.
    ''' </summary>
    Public Function RoleReportPermission_RefreshPermission(ByVal c As OpCall) As Object
        Store.Execute("INSERT INTO RoleReportPermission (qRole, qRepId, IsAllowed) SELECT R.qRole, W.qRepID, 0 FROM Role R, ReportWizardCalsavo W " &
                      "WHERE (@p0 = '' OR R.qRole = @p0) AND NOT EXISTS (SELECT 1 FROM RoleReportPermission P WHERE P.qRole = R.qRole AND P.qRepId = W.qRepID)", c.Str("qRole"))
        Return Nothing
    End Function

    ''' <summary>The restricted passwords equal to Pass (any case).</summary>
    Public Function GetRSTPasswordByName(ByVal c As OpCall) As Object
        Dim dt As DataTable = CType(c.NewResult(), DataTable)
        Dim col As String = Store.Columns(dt.TableName).FirstOrDefault(Function(n) n.IndexOf("Pass", StringComparison.OrdinalIgnoreCase) >= 0)
        Return Store.Fill(dt, Store.Q(col) & " = @p0 COLLATE NOCASE", c.Str("Pass"))
    End Function

End Module
