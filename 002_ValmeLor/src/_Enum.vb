''' <summary>
''' Enumerations shared by the program.
''' </summary>
Public Module _Enum

    ''' <summary>
    ''' Results of signing in, numbered as the security service's ClassSecurityAuthenticationResult
    ''' codes that FormLogin receives (Authorized = 1 is Success).
    ''' </summary>
    Public Enum AuthenticationResult
        Username_Password_Wrong = 0
        Success = 1
        Lock_User = 2
        Inactive_User = 3
        User_Validaty_Period_Finished = 4
        Connection_To_Database_Failed = 6
        Software_Not_Activate = 7
        Not_Allow_Version = 8
        Password_Expired = 9
        User_Locked_Inactive = 10
        User_Marked_Inactive = 11
        User_Suspended = 12
    End Enum

    ''' <summary>
    ''' Kinds of setting rows (_Setting.S_ST_ID): each decides the editor the settings screens build.
    ''' </summary>
    Public Enum SettingType
        Text = 1
        Numeric = 2
        CheckBox = 3
        CalendarDate = 4
        FileName = 5
        Email = 6
        Memo = 7
        FolderName = 8
        Password = 9
    End Enum

End Module
