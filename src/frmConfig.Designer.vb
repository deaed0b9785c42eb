<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfig
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gBox = New System.Windows.Forms.GroupBox()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.lblPass = New System.Windows.Forms.Label()
        Me.txtPass = New System.Windows.Forms.TextBox()
        Me.lblCDKey = New System.Windows.Forms.Label()
        Me.txtCDkey = New System.Windows.Forms.TextBox()
        Me.lblChannel = New System.Windows.Forms.Label()
        Me.txtHomeChannel = New System.Windows.Forms.TextBox()
        Me.cmdDone = New System.Windows.Forms.Button()
        Me.gBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'gBox
        '
        Me.gBox.Controls.Add(Me.cmdDone)
        Me.gBox.Controls.Add(Me.txtHomeChannel)
        Me.gBox.Controls.Add(Me.lblChannel)
        Me.gBox.Controls.Add(Me.txtCDkey)
        Me.gBox.Controls.Add(Me.lblCDKey)
        Me.gBox.Controls.Add(Me.txtPass)
        Me.gBox.Controls.Add(Me.lblPass)
        Me.gBox.Controls.Add(Me.txtUser)
        Me.gBox.Controls.Add(Me.lblUser)
        Me.gBox.Location = New System.Drawing.Point(3, 0)
        Me.gBox.Name = "gBox"
        Me.gBox.Size = New System.Drawing.Size(253, 340)
        Me.gBox.TabIndex = 0
        Me.gBox.TabStop = False
        Me.gBox.Text = "Configuration"
        '
        'lblUser
        '
        Me.lblUser.AutoSize = True
        Me.lblUser.Location = New System.Drawing.Point(20, 32)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(77, 17)
        Me.lblUser.TabIndex = 0
        Me.lblUser.Text = "Username:"
        '
        'txtUser
        '
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUser.Location = New System.Drawing.Point(23, 52)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(207, 23)
        Me.txtUser.TabIndex = 1
        '
        'lblPass
        '
        Me.lblPass.AutoSize = True
        Me.lblPass.Location = New System.Drawing.Point(20, 97)
        Me.lblPass.Name = "lblPass"
        Me.lblPass.Size = New System.Drawing.Size(73, 17)
        Me.lblPass.TabIndex = 2
        Me.lblPass.Text = "Password:"
        '
        'txtPass
        '
        Me.txtPass.Location = New System.Drawing.Point(23, 117)
        Me.txtPass.Name = "txtPass"
        Me.txtPass.Size = New System.Drawing.Size(207, 22)
        Me.txtPass.TabIndex = 3
        '
        'lblCDKey
        '
        Me.lblCDKey.AutoSize = True
        Me.lblCDKey.Location = New System.Drawing.Point(20, 167)
        Me.lblCDKey.Name = "lblCDKey"
        Me.lblCDKey.Size = New System.Drawing.Size(60, 17)
        Me.lblCDKey.TabIndex = 4
        Me.lblCDKey.Text = "CD-Key:"
        '
        'txtCDkey
        '
        Me.txtCDkey.Location = New System.Drawing.Point(23, 187)
        Me.txtCDkey.Name = "txtCDkey"
        Me.txtCDkey.Size = New System.Drawing.Size(207, 22)
        Me.txtCDkey.TabIndex = 5
        '
        'lblChannel
        '
        Me.lblChannel.AutoSize = True
        Me.lblChannel.Location = New System.Drawing.Point(20, 237)
        Me.lblChannel.Name = "lblChannel"
        Me.lblChannel.Size = New System.Drawing.Size(105, 17)
        Me.lblChannel.TabIndex = 6
        Me.lblChannel.Text = "Home Channel:"
        '
        'txtHomeChannel
        '
        Me.txtHomeChannel.Location = New System.Drawing.Point(25, 257)
        Me.txtHomeChannel.Name = "txtHomeChannel"
        Me.txtHomeChannel.Size = New System.Drawing.Size(205, 22)
        Me.txtHomeChannel.TabIndex = 7
        '
        'cmdDone
        '
        Me.cmdDone.Location = New System.Drawing.Point(25, 304)
        Me.cmdDone.Name = "cmdDone"
        Me.cmdDone.Size = New System.Drawing.Size(205, 27)
        Me.cmdDone.TabIndex = 8
        Me.cmdDone.Text = "Save Configuration"
        Me.cmdDone.UseVisualStyleBackColor = True
        '
        'frmConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(261, 343)
        Me.Controls.Add(Me.gBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmConfig"
        Me.Text = "Profile"
        Me.gBox.ResumeLayout(False)
        Me.gBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblPass As System.Windows.Forms.Label
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents cmdDone As System.Windows.Forms.Button
    Friend WithEvents txtHomeChannel As System.Windows.Forms.TextBox
    Friend WithEvents lblChannel As System.Windows.Forms.Label
    Friend WithEvents txtCDkey As System.Windows.Forms.TextBox
    Friend WithEvents lblCDKey As System.Windows.Forms.Label
    Friend WithEvents txtPass As System.Windows.Forms.TextBox
End Class
