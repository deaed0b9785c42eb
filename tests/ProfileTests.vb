'The profile window, run as the program runs it. One class, so that the forms open one after another.
Public Class ProfileTests

    ''' <summary>
    ''' Writes all four settings and saves them to disk, so the next Main or Reload reads these
    ''' values. The password goes through ProtectPassword, so Main's UnprotectPassword gets the
    ''' plain text back.
    ''' </summary>
    Private Shared Sub SaveProfile(cdKey As String, channel As String, user As String, pass As String)
        My.Settings.CDKey = cdKey
        My.Settings.Channel = channel
        My.Settings.Username = user
        My.Settings.Password = ProtectPassword(pass)
        My.Settings.Save()
    End Sub

    'Calls look once the message loop runs; look reads the open forms and closes them.
    Private Shared Sub RunWhenOpen(look As Action)
        ' The Tick handler runs on the UI thread and only while a message loop is pumping, so look
        ' runs after Application.Run has shown the form.
        Dim tick As New Timer With {.Interval = 100}
        AddHandler tick.Tick, Sub()
                                  ' Stopping first means look runs once, even if it opens its own
                                  ' modal loop where the timer would tick again.
                                  tick.Stop()
                                  look()
                              End Sub
        tick.Start()
    End Sub

    <Fact>
    Public Sub StartShowsTheSavedProfile()
        SaveProfile("KEY-1", "Home", "alice", "secret")
        Dim fields As String = Nothing
        RunWhenOpen(Sub()
                        ' Single throws unless exactly one frmConfig is open.
                        Dim f = Application.OpenForms.OfType(Of frmConfig).Single()
                        fields = String.Join("|", f.txtCDkey.Text, f.txtHomeChannel.Text, f.txtUser.Text, f.txtPass.Text)
                        f.Close()
                    End Sub)
        ' Main loads the saved settings and blocks in Application.Run until look closes the form,
        ' so fields is set before the assert.
        modMain.Main()
        Assert.Equal("KEY-1|Home|alice|secret", fields)
    End Sub

    <Fact>
    Public Sub SaveWritesSettingsAndSessionAndCloses()
        Dim form As New frmConfig
        ' Shown fires inside the message loop once the form is visible; PerformClick runs the Done
        ' handler synchronously.
        AddHandler form.Shown, Sub()
                                   form.txtCDkey.Text = "KEY-2"
                                   form.txtHomeChannel.Text = "Lobby"
                                   form.txtUser.Text = "bob"
                                   form.txtPass.Text = "hunter2"
                                   form.cmdDone.PerformClick()
                               End Sub
        Application.Run(form)
        ' Reload discards in-memory values, so the assert reads what was saved.
        My.Settings.Reload()
        Assert.Equal("KEY-2|Lobby|bob|hunter2", String.Join("|", My.Settings.CDKey, My.Settings.Channel, My.Settings.Username, UnprotectPassword(My.Settings.Password)))
        Assert.DoesNotContain("hunter2", My.Settings.Password)
        Assert.Equal("KEY-2|Lobby|bob|hunter2", String.Join("|", myCDKey, HomeChannel, Username, Password))
        ' Closing the form ends Application.Run, and the form is disposed.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub EmptyFieldShowsMessageAndSavesNothing()
        SaveProfile("KEY-3", "Old", "carol", "pw3")
        ' A save that used "dave" would change this.
        modMain.Username = "carol"
        Dim form As New frmConfig
        Dim message As String = Nothing
        Dim stillOpen As Boolean
        AddHandler form.Shown, Sub()
                                   form.txtCDkey.Text = "NEW"
                                   form.txtHomeChannel.Text = "New"
                                   form.txtUser.Text = "dave"
                                   form.txtPass.Text = ""
                                   ' The timer is queued before the click because the message box
                                   ' blocks PerformClick in its own loop, where the tick reads and
                                   ' closes the box.
                                   RunWhenOpen(Sub()
                                                   Dim box = Application.OpenForms.Cast(Of Form).Single(Function(f) f IsNot form)
                                                   message = box.Text
                                                   box.Close()
                                               End Sub)
                                   form.cmdDone.PerformClick()
                                   ' Read once the click returns; Close then ends the loop.
                                   stillOpen = Not form.IsDisposed
                                   form.Close()
                               End Sub
        Application.Run(form)
        Assert.Equal("MidnightChat Chat", message)
        Assert.True(stillOpen)
        My.Settings.Reload()
        Assert.Equal("KEY-3|Old|carol|pw3", String.Join("|", My.Settings.CDKey, My.Settings.Channel, My.Settings.Username, UnprotectPassword(My.Settings.Password)))
        Assert.Equal("carol", Username)
    End Sub
End Class
