Partial Class Schedule
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'CheckBox39
        '
        Me.CheckBox39.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox39.TabIndex = 177
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(8, 189)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(543, 33)
        Me.Label21.TabIndex = 180
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown50
        '
        Me.NumericUpDown50.Location = New System.Drawing.Point(485, 163)
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown50.TabIndex = 176
        Me.NumericUpDown50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown51
        '
        Me.NumericUpDown51.Location = New System.Drawing.Point(411, 163)
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown51.TabIndex = 175
        Me.NumericUpDown51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.Location = New System.Drawing.Point(342, 163)
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown52.TabIndex = 174
        Me.NumericUpDown52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown53
        '
        Me.NumericUpDown53.Location = New System.Drawing.Point(271, 162)
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown53.Name = "NumericUpDown53"
        Me.NumericUpDown53.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown53.TabIndex = 173
        Me.NumericUpDown53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown54
        '
        Me.NumericUpDown54.Location = New System.Drawing.Point(195, 163)
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.NumericUpDown54.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown54.TabIndex = 172
        Me.NumericUpDown54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown55
        '
        Me.NumericUpDown55.Location = New System.Drawing.Point(125, 163)
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown55.TabIndex = 170
        Me.NumericUpDown55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown56
        '
        Me.NumericUpDown56.Location = New System.Drawing.Point(54, 162)
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown56.Name = "NumericUpDown56"
        Me.NumericUpDown56.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown56.TabIndex = 169
        Me.NumericUpDown56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(19, 165)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox40.TabIndex = 168
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(8, 157)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(543, 33)
        Me.Label22.TabIndex = 171
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Location = New System.Drawing.Point(485, 132)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown15.TabIndex = 167
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Location = New System.Drawing.Point(411, 132)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown16.TabIndex = 166
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Location = New System.Drawing.Point(342, 132)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown17.TabIndex = 165
        Me.NumericUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Location = New System.Drawing.Point(271, 131)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown18.TabIndex = 164
        Me.NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Location = New System.Drawing.Point(195, 132)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown19.TabIndex = 163
        Me.NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Location = New System.Drawing.Point(125, 132)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown20.TabIndex = 161
        Me.NumericUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.Location = New System.Drawing.Point(54, 131)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown21.TabIndex = 160
        Me.NumericUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(19, 134)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox35.TabIndex = 159
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(8, 126)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(543, 33)
        Me.Label17.TabIndex = 162
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.Location = New System.Drawing.Point(485, 100)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown22.TabIndex = 158
        Me.NumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Location = New System.Drawing.Point(411, 100)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown23.TabIndex = 157
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.Location = New System.Drawing.Point(342, 100)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown24.TabIndex = 156
        Me.NumericUpDown24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.Location = New System.Drawing.Point(271, 99)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown25.TabIndex = 155
        Me.NumericUpDown25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.Location = New System.Drawing.Point(195, 100)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown26.TabIndex = 154
        Me.NumericUpDown26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Location = New System.Drawing.Point(125, 100)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown27.TabIndex = 152
        Me.NumericUpDown27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Location = New System.Drawing.Point(54, 99)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown28.TabIndex = 151
        Me.NumericUpDown28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(19, 102)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox36.TabIndex = 150
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(8, 94)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(543, 33)
        Me.Label18.TabIndex = 153
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(485, 68)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown8.TabIndex = 149
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(411, 68)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown9.TabIndex = 148
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(342, 68)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown10.TabIndex = 147
        Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(271, 67)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown11.TabIndex = 143
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(195, 68)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown12.TabIndex = 141
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(125, 68)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown13.TabIndex = 138
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(54, 67)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown14.TabIndex = 137
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(19, 70)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox34.TabIndex = 134
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(8, 62)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(543, 33)
        Me.Label33.TabIndex = 139
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(485, 36)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown7.TabIndex = 132
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(411, 36)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown6.TabIndex = 131
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(342, 36)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown5.TabIndex = 130
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(478, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(73, 20)
        Me.Label16.TabIndex = 129
        Me.Label16.Text = "Relais 25-32"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(406, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(73, 20)
        Me.Label15.TabIndex = 128
        Me.Label15.Text = "Relais 17-24"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(334, 11)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(73, 20)
        Me.Label14.TabIndex = 127
        Me.Label14.Text = "Relais 9-16"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(271, 35)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown4.TabIndex = 126
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(262, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 20)
        Me.Label13.TabIndex = 125
        Me.Label13.Text = "Relais 1-8"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(195, 36)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown3.TabIndex = 124
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(190, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(73, 20)
        Me.Label12.TabIndex = 123
        Me.Label12.Text = "Seconds"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(125, 36)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown2.TabIndex = 121
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(54, 35)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown1.TabIndex = 120
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(118, 11)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 20)
        Me.Label10.TabIndex = 119
        Me.Label10.Text = "Minutes"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(46, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 20)
        Me.Label9.TabIndex = 118
        Me.Label9.Text = "Hours"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(19, 38)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox33.TabIndex = 117
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(8, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 20)
        Me.Label7.TabIndex = 116
        Me.Label7.Text = "Active"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(8, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(543, 33)
        Me.Label11.TabIndex = 122
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.NumericUpDown71)
        Me.TabPage2.Controls.Add(Me.NumericUpDown72)
        Me.TabPage2.Controls.Add(Me.NumericUpDown73)
        Me.TabPage2.Controls.Add(Me.NumericUpDown74)
        Me.TabPage2.Controls.Add(Me.NumericUpDown75)
        Me.TabPage2.Controls.Add(Me.NumericUpDown76)
        Me.TabPage2.Controls.Add(Me.NumericUpDown77)
        Me.TabPage2.Controls.Add(Me.CheckBox43)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.NumericUpDown78)
        Me.TabPage2.Controls.Add(Me.NumericUpDown79)
        Me.TabPage2.Controls.Add(Me.NumericUpDown80)
        Me.TabPage2.Controls.Add(Me.NumericUpDown81)
        Me.TabPage2.Controls.Add(Me.NumericUpDown82)
        Me.TabPage2.Controls.Add(Me.NumericUpDown83)
        Me.TabPage2.Controls.Add(Me.NumericUpDown84)
        Me.TabPage2.Controls.Add(Me.CheckBox44)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.NumericUpDown85)
        Me.TabPage2.Controls.Add(Me.NumericUpDown86)
        Me.TabPage2.Controls.Add(Me.NumericUpDown87)
        Me.TabPage2.Controls.Add(Me.NumericUpDown88)
        Me.TabPage2.Controls.Add(Me.NumericUpDown89)
        Me.TabPage2.Controls.Add(Me.NumericUpDown90)
        Me.TabPage2.Controls.Add(Me.NumericUpDown91)
        Me.TabPage2.Controls.Add(Me.CheckBox45)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.NumericUpDown92)
        Me.TabPage2.Controls.Add(Me.NumericUpDown93)
        Me.TabPage2.Controls.Add(Me.NumericUpDown94)
        Me.TabPage2.Controls.Add(Me.NumericUpDown95)
        Me.TabPage2.Controls.Add(Me.NumericUpDown96)
        Me.TabPage2.Controls.Add(Me.NumericUpDown97)
        Me.TabPage2.Controls.Add(Me.NumericUpDown98)
        Me.TabPage2.Controls.Add(Me.CheckBox46)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.NumericUpDown99)
        Me.TabPage2.Controls.Add(Me.NumericUpDown100)
        Me.TabPage2.Controls.Add(Me.NumericUpDown101)
        Me.TabPage2.Controls.Add(Me.NumericUpDown102)
        Me.TabPage2.Controls.Add(Me.NumericUpDown103)
        Me.TabPage2.Controls.Add(Me.NumericUpDown104)
        Me.TabPage2.Controls.Add(Me.NumericUpDown105)
        Me.TabPage2.Controls.Add(Me.CheckBox47)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.NumericUpDown106)
        Me.TabPage2.Controls.Add(Me.NumericUpDown107)
        Me.TabPage2.Controls.Add(Me.NumericUpDown108)
        Me.TabPage2.Controls.Add(Me.NumericUpDown109)
        Me.TabPage2.Controls.Add(Me.NumericUpDown110)
        Me.TabPage2.Controls.Add(Me.NumericUpDown111)
        Me.TabPage2.Controls.Add(Me.NumericUpDown112)
        Me.TabPage2.Controls.Add(Me.CheckBox48)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.NumericUpDown113)
        Me.TabPage2.Controls.Add(Me.NumericUpDown114)
        Me.TabPage2.Controls.Add(Me.NumericUpDown115)
        Me.TabPage2.Controls.Add(Me.NumericUpDown116)
        Me.TabPage2.Controls.Add(Me.NumericUpDown117)
        Me.TabPage2.Controls.Add(Me.NumericUpDown118)
        Me.TabPage2.Controls.Add(Me.NumericUpDown119)
        Me.TabPage2.Controls.Add(Me.CheckBox49)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.NumericUpDown120)
        Me.TabPage2.Controls.Add(Me.NumericUpDown121)
        Me.TabPage2.Controls.Add(Me.NumericUpDown122)
        Me.TabPage2.Controls.Add(Me.NumericUpDown123)
        Me.TabPage2.Controls.Add(Me.NumericUpDown124)
        Me.TabPage2.Controls.Add(Me.NumericUpDown125)
        Me.TabPage2.Controls.Add(Me.NumericUpDown126)
        Me.TabPage2.Controls.Add(Me.CheckBox50)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.NumericUpDown127)
        Me.TabPage2.Controls.Add(Me.NumericUpDown128)
        Me.TabPage2.Controls.Add(Me.NumericUpDown129)
        Me.TabPage2.Controls.Add(Me.NumericUpDown130)
        Me.TabPage2.Controls.Add(Me.NumericUpDown131)
        Me.TabPage2.Controls.Add(Me.NumericUpDown132)
        Me.TabPage2.Controls.Add(Me.NumericUpDown133)
        Me.TabPage2.Controls.Add(Me.CheckBox51)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.NumericUpDown134)
        Me.TabPage2.Controls.Add(Me.NumericUpDown135)
        Me.TabPage2.Controls.Add(Me.NumericUpDown136)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.NumericUpDown137)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.NumericUpDown138)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.NumericUpDown139)
        Me.TabPage2.Controls.Add(Me.NumericUpDown140)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.CheckBox52)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(559, 357)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Tuesday"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'NumericUpDown71
        '
        Me.NumericUpDown71.Location = New System.Drawing.Point(485, 322)
        Me.NumericUpDown71.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown71.Name = "NumericUpDown71"
        Me.NumericUpDown71.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown71.TabIndex = 319
        Me.NumericUpDown71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown72
        '
        Me.NumericUpDown72.Location = New System.Drawing.Point(411, 322)
        Me.NumericUpDown72.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown72.Name = "NumericUpDown72"
        Me.NumericUpDown72.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown72.TabIndex = 318
        Me.NumericUpDown72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown73
        '
        Me.NumericUpDown73.Location = New System.Drawing.Point(342, 322)
        Me.NumericUpDown73.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown73.Name = "NumericUpDown73"
        Me.NumericUpDown73.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown73.TabIndex = 317
        Me.NumericUpDown73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown74
        '
        Me.NumericUpDown74.Location = New System.Drawing.Point(271, 321)
        Me.NumericUpDown74.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown74.Name = "NumericUpDown74"
        Me.NumericUpDown74.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown74.TabIndex = 316
        Me.NumericUpDown74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown75
        '
        Me.NumericUpDown75.Location = New System.Drawing.Point(195, 322)
        Me.NumericUpDown75.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown75.Name = "NumericUpDown75"
        Me.NumericUpDown75.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown75.TabIndex = 315
        Me.NumericUpDown75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown76
        '
        Me.NumericUpDown76.Location = New System.Drawing.Point(125, 322)
        Me.NumericUpDown76.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown76.Name = "NumericUpDown76"
        Me.NumericUpDown76.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown76.TabIndex = 313
        Me.NumericUpDown76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown77
        '
        Me.NumericUpDown77.Location = New System.Drawing.Point(54, 321)
        Me.NumericUpDown77.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown77.Name = "NumericUpDown77"
        Me.NumericUpDown77.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown77.TabIndex = 312
        Me.NumericUpDown77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(19, 324)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox43.TabIndex = 311
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Location = New System.Drawing.Point(8, 316)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(543, 33)
        Me.Label34.TabIndex = 314
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown78
        '
        Me.NumericUpDown78.Location = New System.Drawing.Point(485, 290)
        Me.NumericUpDown78.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown78.Name = "NumericUpDown78"
        Me.NumericUpDown78.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown78.TabIndex = 310
        Me.NumericUpDown78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown79
        '
        Me.NumericUpDown79.Location = New System.Drawing.Point(411, 290)
        Me.NumericUpDown79.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown79.Name = "NumericUpDown79"
        Me.NumericUpDown79.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown79.TabIndex = 309
        Me.NumericUpDown79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown80
        '
        Me.NumericUpDown80.Location = New System.Drawing.Point(342, 290)
        Me.NumericUpDown80.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown80.Name = "NumericUpDown80"
        Me.NumericUpDown80.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown80.TabIndex = 308
        Me.NumericUpDown80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown81
        '
        Me.NumericUpDown81.Location = New System.Drawing.Point(271, 289)
        Me.NumericUpDown81.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown81.Name = "NumericUpDown81"
        Me.NumericUpDown81.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown81.TabIndex = 307
        Me.NumericUpDown81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown82
        '
        Me.NumericUpDown82.Location = New System.Drawing.Point(195, 290)
        Me.NumericUpDown82.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown82.Name = "NumericUpDown82"
        Me.NumericUpDown82.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown82.TabIndex = 306
        Me.NumericUpDown82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown83
        '
        Me.NumericUpDown83.Location = New System.Drawing.Point(125, 290)
        Me.NumericUpDown83.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown83.Name = "NumericUpDown83"
        Me.NumericUpDown83.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown83.TabIndex = 304
        Me.NumericUpDown83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown84
        '
        Me.NumericUpDown84.Location = New System.Drawing.Point(54, 289)
        Me.NumericUpDown84.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown84.Name = "NumericUpDown84"
        Me.NumericUpDown84.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown84.TabIndex = 303
        Me.NumericUpDown84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(19, 292)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox44.TabIndex = 302
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(8, 284)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(543, 33)
        Me.Label35.TabIndex = 305
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown85
        '
        Me.NumericUpDown85.Location = New System.Drawing.Point(485, 259)
        Me.NumericUpDown85.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown85.Name = "NumericUpDown85"
        Me.NumericUpDown85.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown85.TabIndex = 301
        Me.NumericUpDown85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown86
        '
        Me.NumericUpDown86.Location = New System.Drawing.Point(411, 259)
        Me.NumericUpDown86.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown86.Name = "NumericUpDown86"
        Me.NumericUpDown86.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown86.TabIndex = 300
        Me.NumericUpDown86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown87
        '
        Me.NumericUpDown87.Location = New System.Drawing.Point(342, 259)
        Me.NumericUpDown87.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown87.Name = "NumericUpDown87"
        Me.NumericUpDown87.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown87.TabIndex = 299
        Me.NumericUpDown87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown88
        '
        Me.NumericUpDown88.Location = New System.Drawing.Point(271, 258)
        Me.NumericUpDown88.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown88.Name = "NumericUpDown88"
        Me.NumericUpDown88.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown88.TabIndex = 298
        Me.NumericUpDown88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown89
        '
        Me.NumericUpDown89.Location = New System.Drawing.Point(195, 259)
        Me.NumericUpDown89.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown89.Name = "NumericUpDown89"
        Me.NumericUpDown89.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown89.TabIndex = 297
        Me.NumericUpDown89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown90
        '
        Me.NumericUpDown90.Location = New System.Drawing.Point(125, 259)
        Me.NumericUpDown90.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown90.Name = "NumericUpDown90"
        Me.NumericUpDown90.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown90.TabIndex = 295
        Me.NumericUpDown90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown91
        '
        Me.NumericUpDown91.Location = New System.Drawing.Point(54, 258)
        Me.NumericUpDown91.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown91.Name = "NumericUpDown91"
        Me.NumericUpDown91.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown91.TabIndex = 294
        Me.NumericUpDown91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(19, 261)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox45.TabIndex = 293
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(8, 253)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(543, 33)
        Me.Label36.TabIndex = 296
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown92
        '
        Me.NumericUpDown92.Location = New System.Drawing.Point(485, 227)
        Me.NumericUpDown92.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown92.Name = "NumericUpDown92"
        Me.NumericUpDown92.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown92.TabIndex = 292
        Me.NumericUpDown92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown93
        '
        Me.NumericUpDown93.Location = New System.Drawing.Point(411, 227)
        Me.NumericUpDown93.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown93.Name = "NumericUpDown93"
        Me.NumericUpDown93.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown93.TabIndex = 291
        Me.NumericUpDown93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown94
        '
        Me.NumericUpDown94.Location = New System.Drawing.Point(342, 227)
        Me.NumericUpDown94.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown94.Name = "NumericUpDown94"
        Me.NumericUpDown94.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown94.TabIndex = 290
        Me.NumericUpDown94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown95
        '
        Me.NumericUpDown95.Location = New System.Drawing.Point(271, 226)
        Me.NumericUpDown95.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown95.Name = "NumericUpDown95"
        Me.NumericUpDown95.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown95.TabIndex = 289
        Me.NumericUpDown95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown96
        '
        Me.NumericUpDown96.Location = New System.Drawing.Point(195, 227)
        Me.NumericUpDown96.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown96.Name = "NumericUpDown96"
        Me.NumericUpDown96.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown96.TabIndex = 288
        Me.NumericUpDown96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown97
        '
        Me.NumericUpDown97.Location = New System.Drawing.Point(125, 227)
        Me.NumericUpDown97.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown97.Name = "NumericUpDown97"
        Me.NumericUpDown97.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown97.TabIndex = 286
        Me.NumericUpDown97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown98
        '
        Me.NumericUpDown98.Location = New System.Drawing.Point(54, 226)
    End Sub
End Class
