<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IPvalidate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IPvalidate))
        Me.grbChangeData = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNewPort = New System.Windows.Forms.TextBox()
        Me.txtNewIP = New System.Windows.Forms.TextBox()
        Me.btnGetSetData = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnSetNewData = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtNewGateway = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtNewSubmaske = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbDeviceMAC = New System.Windows.Forms.Label()
        Me.lbDeviceSerialNo = New System.Windows.Forms.Label()
        Me.lbDeviceType = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.grbChangeData.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grbChangeData
        '
        Me.grbChangeData.Controls.Add(Me.txtNewSubmaske)
        Me.grbChangeData.Controls.Add(Me.Label1)
        Me.grbChangeData.Controls.Add(Me.txtNewPort)
        Me.grbChangeData.Controls.Add(Me.txtNewIP)
        Me.grbChangeData.Controls.Add(Me.btnGetSetData)
        Me.grbChangeData.Controls.Add(Me.Label5)
        Me.grbChangeData.Controls.Add(Me.btnSetNewData)
        Me.grbChangeData.Controls.Add(Me.Label25)
        Me.grbChangeData.Controls.Add(Me.txtNewGateway)
        Me.grbChangeData.Controls.Add(Me.Label26)
        Me.grbChangeData.Controls.Add(Me.Label27)
        Me.grbChangeData.Location = New System.Drawing.Point(12, 101)
        Me.grbChangeData.Name = "grbChangeData"
        Me.grbChangeData.Size = New System.Drawing.Size(317, 120)
        Me.grbChangeData.TabIndex = 90
        Me.grbChangeData.TabStop = False
        Me.grbChangeData.Text = "Change device data"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(9, 122)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(301, 95)
        Me.Label1.TabIndex = 92
        '
        'txtNewPort
        '
        Me.txtNewPort.Location = New System.Drawing.Point(8, 85)
        Me.txtNewPort.MaxLength = 5
        Me.txtNewPort.Name = "txtNewPort"
        Me.txtNewPort.Size = New System.Drawing.Size(100, 20)
        Me.txtNewPort.TabIndex = 4
        '
        'txtNewIP
        '
        Me.txtNewIP.Location = New System.Drawing.Point(8, 38)
        Me.txtNewIP.Name = "txtNewIP"
        Me.txtNewIP.Size = New System.Drawing.Size(96, 20)
        Me.txtNewIP.TabIndex = 1
        '
        'btnGetSetData
        '
        Me.btnGetSetData.Location = New System.Drawing.Point(114, 83)
        Me.btnGetSetData.Name = "btnGetSetData"
        Me.btnGetSetData.Size = New System.Drawing.Size(91, 23)
        Me.btnGetSetData.TabIndex = 0
        Me.btnGetSetData.Text = "Get set data"
        Me.btnGetSetData.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 13)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "Device IP Address:"
        '
        'btnSetNewData
        '
        Me.btnSetNewData.Location = New System.Drawing.Point(219, 83)
        Me.btnSetNewData.Name = "btnSetNewData"
        Me.btnSetNewData.Size = New System.Drawing.Size(91, 23)
        Me.btnSetNewData.TabIndex = 5
        Me.btnSetNewData.Text = "Set new data"
        Me.btnSetNewData.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(9, 70)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(66, 13)
        Me.Label25.TabIndex = 72
        Me.Label25.Text = "Device Port:"
        '
        'txtNewGateway
        '
        Me.txtNewGateway.Location = New System.Drawing.Point(216, 38)
        Me.txtNewGateway.Name = "txtNewGateway"
        Me.txtNewGateway.Size = New System.Drawing.Size(96, 20)
        Me.txtNewGateway.TabIndex = 3
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(115, 22)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(54, 13)
        Me.Label26.TabIndex = 74
        Me.Label26.Text = "Submask:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(217, 22)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(52, 13)
        Me.Label27.TabIndex = 76
        Me.Label27.Text = "Gateway:"
        '
        'txtNewSubmaske
        '
        Me.txtNewSubmaske.Location = New System.Drawing.Point(114, 38)
        Me.txtNewSubmaske.Name = "txtNewSubmaske"
        Me.txtNewSubmaske.Size = New System.Drawing.Size(96, 20)
        Me.txtNewSubmaske.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(247, 230)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 91
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.DarkRed
        Me.Label2.Location = New System.Drawing.Point(17, 229)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 23)
        Me.Label2.TabIndex = 92
        Me.Label2.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbDeviceMAC)
        Me.GroupBox1.Controls.Add(Me.lbDeviceSerialNo)
        Me.GroupBox1.Controls.Add(Me.lbDeviceType)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(317, 88)
        Me.GroupBox1.TabIndex = 93
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Device Info"
        '
        'lbDeviceMAC
        '
        Me.lbDeviceMAC.AutoSize = True
        Me.lbDeviceMAC.Location = New System.Drawing.Point(130, 63)
        Me.lbDeviceMAC.Name = "lbDeviceMAC"
        Me.lbDeviceMAC.Size = New System.Drawing.Size(39, 13)
        Me.lbDeviceMAC.TabIndex = 5
        Me.lbDeviceMAC.Text = "Label9"
        '
        'lbDeviceSerialNo
        '
        Me.lbDeviceSerialNo.AutoSize = True
        Me.lbDeviceSerialNo.Location = New System.Drawing.Point(130, 41)
        Me.lbDeviceSerialNo.Name = "lbDeviceSerialNo"
        Me.lbDeviceSerialNo.Size = New System.Drawing.Size(39, 13)
        Me.lbDeviceSerialNo.TabIndex = 4
        Me.lbDeviceSerialNo.Text = "Label8"
        '
        'lbDeviceType
        '
        Me.lbDeviceType.AutoSize = True
        Me.lbDeviceType.Location = New System.Drawing.Point(130, 20)
        Me.lbDeviceType.Name = "lbDeviceType"
        Me.lbDeviceType.Size = New System.Drawing.Size(39, 13)
        Me.lbDeviceType.TabIndex = 3
        Me.lbDeviceType.Text = "Label7"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Device MAC-Address:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Device Serial No.:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Device Type:"
        '
        'IPvalidate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(339, 262)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.grbChangeData)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IPvalidate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Daltalin® IP Settings"
        Me.grbChangeData.ResumeLayout(False)
        Me.grbChangeData.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grbChangeData As System.Windows.Forms.GroupBox
    Friend WithEvents txtNewPort As System.Windows.Forms.TextBox
    Friend WithEvents txtNewIP As System.Windows.Forms.TextBox
    Friend WithEvents btnGetSetData As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnSetNewData As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtNewGateway As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtNewSubmaske As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbDeviceMAC As System.Windows.Forms.Label
    Friend WithEvents lbDeviceSerialNo As System.Windows.Forms.Label
    Friend WithEvents lbDeviceType As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
