Imports CalteNia
Imports CalteNia.RS_SettingService

''' <summary>
''' Password policy checks. The policy is the SECURITY settings held by the server (rows of
''' _Setting read through SettingService); a rule whose setting is absent, empty or 0 is not
''' applied.
''' </summary>
Public Module AppSecurity

    ''' <summary>
    ''' Checks newPassword against the password policy: "Success", or the reasons it fails (one
    ''' line each). Settings: PasswordMinLength (number of characters) and PasswordHistoryCount
    ''' (how many of the user's last passwords, kept in _UserPasswordHst, may not be used again).
    ''' </summary>
    Public Function ValidatePassword(ByVal userId As String, ByVal newPassword As String) As String
        Dim policy As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each row As dsCISecurity._SettingRow In URServices.SettingService.GetSettingBySettingType("SECURITY")
            If Not row.IsNull("S_Name") Then policy(row.S_Name) = If(row.IsNull("S_Value"), "", row.S_Value)
        Next

        Dim reasons As New List(Of String)
        Dim minLength As Integer = PolicyNumber(policy, "PasswordMinLength")
        If newPassword.Length < minLength Then reasons.Add("Password must be at least " & minLength & " characters long.")

        Dim historyCount As Integer = PolicyNumber(policy, "PasswordHistoryCount")
        If historyCount > 0 Then
            ' The history holds the hashes FormHomeChangePassword stores: HashPassword(password, userId).
            Dim newHash As String = URServices.SettingService.HashPassword(newPassword, userId)
            Dim recent = URServices.SettingService.Get_UserPasswordHstByUserIDAll(userId).
                OrderByDescending(Function(r) r.KeyInDate).Take(historyCount)
            If recent.Any(Function(r) r.Password = newHash) Then
                reasons.Add("Password must not be one of your last " & historyCount & " passwords.")
            End If
        End If

        If reasons.Count = 0 Then Return "Success"
        Return String.Join(Environment.NewLine, reasons)
    End Function

    Private Function PolicyNumber(ByVal policy As Dictionary(Of String, String), ByVal name As String) As Integer
        Dim value As String = Nothing
        Dim number As Integer
        If policy.TryGetValue(name, value) AndAlso Integer.TryParse(value, number) Then Return number
        Return 0
    End Function

End Module
