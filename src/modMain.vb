Module modMain
    'The profile of this session, shared with frmConfig.
    Public myCDKey As String
    Public HomeChannel As String
    Public Username As String
    Public Password As String

    Public Sub Main()
        myCDKey = My.Settings.CDKey
        HomeChannel = My.Settings.Channel
        Username = My.Settings.Username
        Password = UnprotectPassword(My.Settings.Password)
        Application.Run(New frmConfig)
    End Sub

    'My.Settings keeps the password encrypted for this user of this machine.
    Public Function ProtectPassword(ByVal plain As String) As String
        Return Convert.ToBase64String(ProtectedData.Protect(Encoding.UTF8.GetBytes(plain), Nothing, DataProtectionScope.CurrentUser))
    End Function

    'An empty password, or one that this user can't decrypt, such as one saved before it was encrypted, loads empty.
    Public Function UnprotectPassword(ByVal saved As String) As String
        Try
            Return Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(saved), Nothing, DataProtectionScope.CurrentUser))
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is CryptographicException
            Return ""
        End Try
    End Function
End Module
