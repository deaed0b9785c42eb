''' <summary>
''' Edits the login settings: loading fills the boxes from the shared variables, and Done writes
''' them to saved settings and back to those variables, then closes.
''' </summary>
Public Class frmConfig

    Private Sub cmdDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDone.Click
        ' If any box is empty, nothing is saved and the form stays open.
        If txtCDkey.Text = "" Or txtHomeChannel.Text = "" Or txtUser.Text = "" Or txtPass.Text = "" Then
            MessageBox.Show("You must fill out all the information before you can save the data.", "MidnightChat Chat", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            My.Settings.CDKey = txtCDkey.Text
            My.Settings.Channel = txtHomeChannel.Text
            My.Settings.Username = txtUser.Text
            ' Only the saved copy goes through ProtectPassword, while the in-memory Password keeps
            ' the typed text.
            My.Settings.Password = ProtectPassword(txtPass.Text)
            My.Settings.Save()
            myCDKey = txtCDkey.Text
            HomeChannel = txtHomeChannel.Text
            Username = txtUser.Text
            Password = txtPass.Text
            Me.Close()
        End If
    End Sub

    Private Sub frmConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtCDkey.Text = myCDKey
        txtHomeChannel.Text = HomeChannel
        txtUser.Text = Username
        txtPass.Text = Password

    End Sub
End Class
