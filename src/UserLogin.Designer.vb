<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserLogin
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserLogin))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.grbChangeData = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.btnSetNewData = New System.Windows.Forms.Button()
        Me.txtNewPassword = New System.Windows.Forms.TextBox()
        Me.txtNewFirstName = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtNewEmail = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtNewLastName = New System.Windows.Forms.TextBox()
        Me.grbChangeData.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(269, 224)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 23)
        Me.Button1.TabIndex = 94
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'grbChangeData
        '
        Me.grbChangeData.Controls.Add(Me.Button4)
        Me.grbChangeData.Controls.Add(Me.Button3)
        Me.grbChangeData.Controls.Add(Me.Label1)
        Me.grbChangeData.Controls.Add(Me.Button2)
        Me.grbChangeData.Controls.Add(Me.Label2)
        Me.grbChangeData.Controls.Add(Me.ComboBox1)
        Me.grbChangeData.Controls.Add(Me.btnSetNewData)
        Me.grbChangeData.Controls.Add(Me.txtNewPassword)
        Me.grbChangeData.Controls.Add(Me.txtNewFirstName)
        Me.grbChangeData.Controls.Add(Me.Label5)
        Me.grbChangeData.Controls.Add(Me.Label25)
        Me.grbChangeData.Controls.Add(Me.txtNewEmail)
        Me.grbChangeData.Controls.Add(Me.Label26)
        Me.grbChangeData.Controls.Add(Me.Label27)
        Me.grbChangeData.Controls.Add(Me.txtNewLastName)
        Me.grbChangeData.Location = New System.Drawing.Point(12, 12)
        Me.grbChangeData.Name = "grbChangeData"
        Me.grbChangeData.Size = New System.Drawing.Size(373, 206)
        Me.grbChangeData.TabIndex = 93
        Me.grbChangeData.TabStop = False
        Me.grbChangeData.Text = "Set Userlogin"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(256, 167)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(107, 23)
        Me.Button4.TabIndex = 98
        Me.Button4.Text = "Delete all Users"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(256, 132)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(107, 23)
        Me.Button3.TabIndex = 97
        Me.Button3.Text = "Delete User"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Location = New System.Drawing.Point(124, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(243, 36)
        Me.Label1.TabIndex = 96
        Me.Label1.Text = "Device write protection is active. To disable write protection, DIP switch 2 must" & _
    " be set to OFF."
        Me.Label1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(256, 61)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(107, 23)
        Me.Button2.TabIndex = 95
        Me.Button2.Text = "Get User data"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 94
        Me.Label2.Text = "User Index:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3"})
        Me.ComboBox1.Location = New System.Drawing.Point(74, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(36, 21)
        Me.ComboBox1.TabIndex = 93
        '
        'btnSetNewData
        '
        Me.btnSetNewData.Location = New System.Drawing.Point(256, 97)
        Me.btnSetNewData.Name = "btnSetNewData"
        Me.btnSetNewData.Size = New System.Drawing.Size(107, 23)
        Me.btnSetNewData.TabIndex = 5
        Me.btnSetNewData.Text = "Set new User"
        Me.btnSetNewData.UseVisualStyleBackColor = True
        '
        'txtNewPassword
        '
        Me.txtNewPassword.Location = New System.Drawing.Point(74, 164)
        Me.txtNewPassword.MaxLength = 4
        Me.txtNewPassword.Name = "txtNewPassword"
        Me.txtNewPassword.Size = New System.Drawing.Size(166, 20)
        Me.txtNewPassword.TabIndex = 4
        '
        'txtNewFirstName
        '
        Me.txtNewFirstName.Location = New System.Drawing.Point(73, 58)
        Me.txtNewFirstName.MaxLength = 10
        Me.txtNewFirstName.Name = "txtNewFirstName"
        Me.txtNewFirstName.Size = New System.Drawing.Size(166, 20)
        Me.txtNewFirstName.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "First Name:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(8, 167)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 13)
        Me.Label25.TabIndex = 72
        Me.Label25.Text = "Password:"
        '
        'txtNewEmail
        '
        Me.txtNewEmail.Location = New System.Drawing.Point(74, 131)
        Me.txtNewEmail.MaxLength = 35
        Me.txtNewEmail.Name = "txtNewEmail"
        Me.txtNewEmail.Size = New System.Drawing.Size(166, 20)
        Me.txtNewEmail.TabIndex = 3
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(7, 96)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(61, 13)
        Me.Label26.TabIndex = 74
        Me.Label26.Text = "Last Name:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 134)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(35, 13)
        Me.Label27.TabIndex = 76
        Me.Label27.Text = "Email:"
        '
        'txtNewLastName
        '
        Me.txtNewLastName.Location = New System.Drawing.Point(74, 93)
        Me.txtNewLastName.MaxLength = 10
        Me.txtNewLastName.Name = "txtNewLastName"
        Me.txtNewLastName.Size = New System.Drawing.Size(166, 20)
        Me.txtNewLastName.TabIndex = 2
        '
        'UserLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(395, 256)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.grbChangeData)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UserLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Daltalin® User Settings"
        Me.grbChangeData.ResumeLayout(False)
        Me.grbChangeData.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents grbChangeData As System.Windows.Forms.GroupBox
    Friend WithEvents txtNewPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtNewFirstName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnSetNewData As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtNewEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtNewLastName As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
