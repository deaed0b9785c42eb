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
        Password = My.Settings.Password
        Application.Run(New frmConfig)
    End Sub
End Module
