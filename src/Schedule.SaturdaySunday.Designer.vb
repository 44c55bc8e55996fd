Partial Class Schedule
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(478, 11)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(73, 20)
        Me.Label115.TabIndex = 235
        Me.Label115.Text = "Relais 25-32"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label116.Location = New System.Drawing.Point(406, 11)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(73, 20)
        Me.Label116.TabIndex = 234
        Me.Label116.Text = "Relais 17-24"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label117.Location = New System.Drawing.Point(334, 11)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(73, 20)
        Me.Label117.TabIndex = 233
        Me.Label117.Text = "Relais 9-16"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown417
        '
        Me.NumericUpDown417.Location = New System.Drawing.Point(271, 35)
        Me.NumericUpDown417.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown417.Name = "NumericUpDown417"
        Me.NumericUpDown417.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown417.TabIndex = 232
        Me.NumericUpDown417.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label118
        '
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label118.Location = New System.Drawing.Point(262, 11)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(73, 20)
        Me.Label118.TabIndex = 231
        Me.Label118.Text = "Relais 1-8"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown418
        '
        Me.NumericUpDown418.Location = New System.Drawing.Point(195, 36)
        Me.NumericUpDown418.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown418.Name = "NumericUpDown418"
        Me.NumericUpDown418.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown418.TabIndex = 230
        Me.NumericUpDown418.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label119
        '
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label119.Location = New System.Drawing.Point(190, 11)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(73, 20)
        Me.Label119.TabIndex = 229
        Me.Label119.Text = "Seconds"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown419
        '
        Me.NumericUpDown419.Location = New System.Drawing.Point(125, 36)
        Me.NumericUpDown419.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown419.Name = "NumericUpDown419"
        Me.NumericUpDown419.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown419.TabIndex = 227
        Me.NumericUpDown419.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown420
        '
        Me.NumericUpDown420.Location = New System.Drawing.Point(54, 35)
        Me.NumericUpDown420.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown420.Name = "NumericUpDown420"
        Me.NumericUpDown420.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown420.TabIndex = 226
        Me.NumericUpDown420.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label120
        '
        Me.Label120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label120.Location = New System.Drawing.Point(118, 11)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(73, 20)
        Me.Label120.TabIndex = 225
        Me.Label120.Text = "Minutes"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label121.Location = New System.Drawing.Point(46, 11)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(73, 20)
        Me.Label121.TabIndex = 224
        Me.Label121.Text = "Hours"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox92
        '
        Me.CheckBox92.AutoSize = True
        Me.CheckBox92.Location = New System.Drawing.Point(19, 38)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox92.TabIndex = 223
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'Label122
        '
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label122.Location = New System.Drawing.Point(8, 11)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(39, 20)
        Me.Label122.TabIndex = 222
        Me.Label122.Text = "Active"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label122.UseCompatibleTextRendering = True
        '
        'Label123
        '
        Me.Label123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label123.Location = New System.Drawing.Point(8, 30)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(543, 33)
        Me.Label123.TabIndex = 228
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.NumericUpDown421)
        Me.TabPage7.Controls.Add(Me.NumericUpDown422)
        Me.TabPage7.Controls.Add(Me.NumericUpDown423)
        Me.TabPage7.Controls.Add(Me.NumericUpDown424)
        Me.TabPage7.Controls.Add(Me.NumericUpDown425)
        Me.TabPage7.Controls.Add(Me.NumericUpDown426)
        Me.TabPage7.Controls.Add(Me.NumericUpDown427)
        Me.TabPage7.Controls.Add(Me.CheckBox93)
        Me.TabPage7.Controls.Add(Me.Label124)
        Me.TabPage7.Controls.Add(Me.NumericUpDown428)
        Me.TabPage7.Controls.Add(Me.NumericUpDown429)
        Me.TabPage7.Controls.Add(Me.NumericUpDown430)
        Me.TabPage7.Controls.Add(Me.NumericUpDown431)
        Me.TabPage7.Controls.Add(Me.NumericUpDown432)
        Me.TabPage7.Controls.Add(Me.NumericUpDown433)
        Me.TabPage7.Controls.Add(Me.NumericUpDown434)
        Me.TabPage7.Controls.Add(Me.CheckBox94)
        Me.TabPage7.Controls.Add(Me.Label125)
        Me.TabPage7.Controls.Add(Me.NumericUpDown435)
        Me.TabPage7.Controls.Add(Me.NumericUpDown436)
        Me.TabPage7.Controls.Add(Me.NumericUpDown437)
        Me.TabPage7.Controls.Add(Me.NumericUpDown438)
        Me.TabPage7.Controls.Add(Me.NumericUpDown439)
        Me.TabPage7.Controls.Add(Me.NumericUpDown440)
        Me.TabPage7.Controls.Add(Me.NumericUpDown441)
        Me.TabPage7.Controls.Add(Me.CheckBox95)
        Me.TabPage7.Controls.Add(Me.Label126)
        Me.TabPage7.Controls.Add(Me.NumericUpDown442)
        Me.TabPage7.Controls.Add(Me.NumericUpDown443)
        Me.TabPage7.Controls.Add(Me.NumericUpDown444)
        Me.TabPage7.Controls.Add(Me.NumericUpDown445)
        Me.TabPage7.Controls.Add(Me.NumericUpDown446)
        Me.TabPage7.Controls.Add(Me.NumericUpDown447)
        Me.TabPage7.Controls.Add(Me.NumericUpDown448)
        Me.TabPage7.Controls.Add(Me.CheckBox96)
        Me.TabPage7.Controls.Add(Me.Label127)
        Me.TabPage7.Controls.Add(Me.NumericUpDown449)
        Me.TabPage7.Controls.Add(Me.NumericUpDown450)
        Me.TabPage7.Controls.Add(Me.NumericUpDown451)
        Me.TabPage7.Controls.Add(Me.NumericUpDown452)
        Me.TabPage7.Controls.Add(Me.NumericUpDown453)
        Me.TabPage7.Controls.Add(Me.NumericUpDown454)
        Me.TabPage7.Controls.Add(Me.NumericUpDown455)
        Me.TabPage7.Controls.Add(Me.CheckBox97)
        Me.TabPage7.Controls.Add(Me.Label128)
        Me.TabPage7.Controls.Add(Me.NumericUpDown456)
        Me.TabPage7.Controls.Add(Me.NumericUpDown457)
        Me.TabPage7.Controls.Add(Me.NumericUpDown458)
        Me.TabPage7.Controls.Add(Me.NumericUpDown459)
        Me.TabPage7.Controls.Add(Me.NumericUpDown460)
        Me.TabPage7.Controls.Add(Me.NumericUpDown461)
        Me.TabPage7.Controls.Add(Me.NumericUpDown462)
        Me.TabPage7.Controls.Add(Me.CheckBox98)
        Me.TabPage7.Controls.Add(Me.Label129)
        Me.TabPage7.Controls.Add(Me.NumericUpDown463)
        Me.TabPage7.Controls.Add(Me.NumericUpDown464)
        Me.TabPage7.Controls.Add(Me.NumericUpDown465)
        Me.TabPage7.Controls.Add(Me.NumericUpDown466)
        Me.TabPage7.Controls.Add(Me.NumericUpDown467)
        Me.TabPage7.Controls.Add(Me.NumericUpDown468)
        Me.TabPage7.Controls.Add(Me.NumericUpDown469)
        Me.TabPage7.Controls.Add(Me.CheckBox99)
        Me.TabPage7.Controls.Add(Me.Label130)
        Me.TabPage7.Controls.Add(Me.NumericUpDown470)
        Me.TabPage7.Controls.Add(Me.NumericUpDown471)
        Me.TabPage7.Controls.Add(Me.NumericUpDown472)
        Me.TabPage7.Controls.Add(Me.NumericUpDown473)
        Me.TabPage7.Controls.Add(Me.NumericUpDown474)
        Me.TabPage7.Controls.Add(Me.NumericUpDown475)
        Me.TabPage7.Controls.Add(Me.NumericUpDown476)
        Me.TabPage7.Controls.Add(Me.CheckBox100)
        Me.TabPage7.Controls.Add(Me.Label131)
        Me.TabPage7.Controls.Add(Me.NumericUpDown477)
        Me.TabPage7.Controls.Add(Me.NumericUpDown478)
        Me.TabPage7.Controls.Add(Me.NumericUpDown479)
        Me.TabPage7.Controls.Add(Me.NumericUpDown480)
        Me.TabPage7.Controls.Add(Me.NumericUpDown481)
        Me.TabPage7.Controls.Add(Me.NumericUpDown482)
        Me.TabPage7.Controls.Add(Me.NumericUpDown483)
        Me.TabPage7.Controls.Add(Me.CheckBox101)
        Me.TabPage7.Controls.Add(Me.Label132)
        Me.TabPage7.Controls.Add(Me.NumericUpDown484)
        Me.TabPage7.Controls.Add(Me.NumericUpDown485)
        Me.TabPage7.Controls.Add(Me.NumericUpDown486)
        Me.TabPage7.Controls.Add(Me.Label133)
        Me.TabPage7.Controls.Add(Me.Label134)
        Me.TabPage7.Controls.Add(Me.Label135)
        Me.TabPage7.Controls.Add(Me.NumericUpDown487)
        Me.TabPage7.Controls.Add(Me.Label136)
        Me.TabPage7.Controls.Add(Me.NumericUpDown488)
        Me.TabPage7.Controls.Add(Me.Label137)
        Me.TabPage7.Controls.Add(Me.NumericUpDown489)
        Me.TabPage7.Controls.Add(Me.NumericUpDown490)
        Me.TabPage7.Controls.Add(Me.Label138)
        Me.TabPage7.Controls.Add(Me.Label139)
        Me.TabPage7.Controls.Add(Me.CheckBox102)
        Me.TabPage7.Controls.Add(Me.Label140)
        Me.TabPage7.Controls.Add(Me.Label141)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(559, 357)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Sunday"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'NumericUpDown421
        '
        Me.NumericUpDown421.Location = New System.Drawing.Point(485, 322)
        Me.NumericUpDown421.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown421.Name = "NumericUpDown421"
        Me.NumericUpDown421.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown421.TabIndex = 319
        Me.NumericUpDown421.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown422
        '
        Me.NumericUpDown422.Location = New System.Drawing.Point(411, 322)
        Me.NumericUpDown422.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown422.Name = "NumericUpDown422"
        Me.NumericUpDown422.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown422.TabIndex = 318
        Me.NumericUpDown422.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown423
        '
        Me.NumericUpDown423.Location = New System.Drawing.Point(342, 322)
        Me.NumericUpDown423.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown423.Name = "NumericUpDown423"
        Me.NumericUpDown423.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown423.TabIndex = 317
        Me.NumericUpDown423.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown424
        '
        Me.NumericUpDown424.Location = New System.Drawing.Point(271, 321)
        Me.NumericUpDown424.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown424.Name = "NumericUpDown424"
        Me.NumericUpDown424.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown424.TabIndex = 316
        Me.NumericUpDown424.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown425
        '
        Me.NumericUpDown425.Location = New System.Drawing.Point(195, 322)
        Me.NumericUpDown425.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown425.Name = "NumericUpDown425"
        Me.NumericUpDown425.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown425.TabIndex = 315
        Me.NumericUpDown425.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown426
        '
        Me.NumericUpDown426.Location = New System.Drawing.Point(125, 322)
        Me.NumericUpDown426.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown426.Name = "NumericUpDown426"
        Me.NumericUpDown426.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown426.TabIndex = 313
        Me.NumericUpDown426.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown427
        '
        Me.NumericUpDown427.Location = New System.Drawing.Point(54, 321)
        Me.NumericUpDown427.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown427.Name = "NumericUpDown427"
        Me.NumericUpDown427.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown427.TabIndex = 312
        Me.NumericUpDown427.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox93
        '
        Me.CheckBox93.AutoSize = True
        Me.CheckBox93.Location = New System.Drawing.Point(19, 324)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox93.TabIndex = 311
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'Label124
        '
        Me.Label124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label124.Location = New System.Drawing.Point(8, 316)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(543, 33)
        Me.Label124.TabIndex = 314
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown428
        '
        Me.NumericUpDown428.Location = New System.Drawing.Point(485, 290)
        Me.NumericUpDown428.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown428.Name = "NumericUpDown428"
        Me.NumericUpDown428.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown428.TabIndex = 310
        Me.NumericUpDown428.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown429
        '
        Me.NumericUpDown429.Location = New System.Drawing.Point(411, 290)
        Me.NumericUpDown429.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown429.Name = "NumericUpDown429"
        Me.NumericUpDown429.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown429.TabIndex = 309
        Me.NumericUpDown429.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown430
        '
        Me.NumericUpDown430.Location = New System.Drawing.Point(342, 290)
        Me.NumericUpDown430.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown430.Name = "NumericUpDown430"
        Me.NumericUpDown430.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown430.TabIndex = 308
        Me.NumericUpDown430.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown431
        '
        Me.NumericUpDown431.Location = New System.Drawing.Point(271, 289)
        Me.NumericUpDown431.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown431.Name = "NumericUpDown431"
        Me.NumericUpDown431.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown431.TabIndex = 307
        Me.NumericUpDown431.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown432
        '
        Me.NumericUpDown432.Location = New System.Drawing.Point(195, 290)
        Me.NumericUpDown432.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown432.Name = "NumericUpDown432"
        Me.NumericUpDown432.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown432.TabIndex = 306
        Me.NumericUpDown432.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown433
        '
        Me.NumericUpDown433.Location = New System.Drawing.Point(125, 290)
        Me.NumericUpDown433.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown433.Name = "NumericUpDown433"
        Me.NumericUpDown433.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown433.TabIndex = 304
        Me.NumericUpDown433.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown434
        '
        Me.NumericUpDown434.Location = New System.Drawing.Point(54, 289)
        Me.NumericUpDown434.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown434.Name = "NumericUpDown434"
        Me.NumericUpDown434.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown434.TabIndex = 303
        Me.NumericUpDown434.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox94
        '
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.Location = New System.Drawing.Point(19, 292)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox94.TabIndex = 302
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'Label125
        '
        Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label125.Location = New System.Drawing.Point(8, 284)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(543, 33)
        Me.Label125.TabIndex = 305
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown435
        '
        Me.NumericUpDown435.Location = New System.Drawing.Point(485, 259)
        Me.NumericUpDown435.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown435.Name = "NumericUpDown435"
        Me.NumericUpDown435.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown435.TabIndex = 301
        Me.NumericUpDown435.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown436
        '
        Me.NumericUpDown436.Location = New System.Drawing.Point(411, 259)
        Me.NumericUpDown436.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown436.Name = "NumericUpDown436"
        Me.NumericUpDown436.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown436.TabIndex = 300
        Me.NumericUpDown436.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown437
        '
        Me.NumericUpDown437.Location = New System.Drawing.Point(342, 259)
        Me.NumericUpDown437.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown437.Name = "NumericUpDown437"
        Me.NumericUpDown437.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown437.TabIndex = 299
        Me.NumericUpDown437.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown438
        '
        Me.NumericUpDown438.Location = New System.Drawing.Point(271, 258)
        Me.NumericUpDown438.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown438.Name = "NumericUpDown438"
        Me.NumericUpDown438.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown438.TabIndex = 298
        Me.NumericUpDown438.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown439
        '
        Me.NumericUpDown439.Location = New System.Drawing.Point(195, 259)
        Me.NumericUpDown439.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown439.Name = "NumericUpDown439"
        Me.NumericUpDown439.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown439.TabIndex = 297
        Me.NumericUpDown439.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown440
        '
        Me.NumericUpDown440.Location = New System.Drawing.Point(125, 259)
        Me.NumericUpDown440.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown440.Name = "NumericUpDown440"
        Me.NumericUpDown440.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown440.TabIndex = 295
        Me.NumericUpDown440.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown441
        '
        Me.NumericUpDown441.Location = New System.Drawing.Point(54, 258)
        Me.NumericUpDown441.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown441.Name = "NumericUpDown441"
        Me.NumericUpDown441.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown441.TabIndex = 294
        Me.NumericUpDown441.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox95
        '
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Location = New System.Drawing.Point(19, 261)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox95.TabIndex = 293
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'Label126
        '
        Me.Label126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label126.Location = New System.Drawing.Point(8, 253)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(543, 33)
        Me.Label126.TabIndex = 296
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown442
        '
        Me.NumericUpDown442.Location = New System.Drawing.Point(485, 227)
        Me.NumericUpDown442.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown442.Name = "NumericUpDown442"
        Me.NumericUpDown442.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown442.TabIndex = 292
        Me.NumericUpDown442.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown443
        '
        Me.NumericUpDown443.Location = New System.Drawing.Point(411, 227)
        Me.NumericUpDown443.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown443.Name = "NumericUpDown443"
        Me.NumericUpDown443.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown443.TabIndex = 291
        Me.NumericUpDown443.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown444
        '
        Me.NumericUpDown444.Location = New System.Drawing.Point(342, 227)
        Me.NumericUpDown444.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown444.Name = "NumericUpDown444"
        Me.NumericUpDown444.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown444.TabIndex = 290
        Me.NumericUpDown444.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown445
        '
        Me.NumericUpDown445.Location = New System.Drawing.Point(271, 226)
        Me.NumericUpDown445.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown445.Name = "NumericUpDown445"
        Me.NumericUpDown445.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown445.TabIndex = 289
        Me.NumericUpDown445.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown446
        '
        Me.NumericUpDown446.Location = New System.Drawing.Point(195, 227)
        Me.NumericUpDown446.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown446.Name = "NumericUpDown446"
        Me.NumericUpDown446.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown446.TabIndex = 288
        Me.NumericUpDown446.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown447
        '
        Me.NumericUpDown447.Location = New System.Drawing.Point(125, 227)
        Me.NumericUpDown447.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown447.Name = "NumericUpDown447"
        Me.NumericUpDown447.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown447.TabIndex = 286
        Me.NumericUpDown447.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown448
        '
        Me.NumericUpDown448.Location = New System.Drawing.Point(54, 226)
        Me.NumericUpDown448.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown448.Name = "NumericUpDown448"
        Me.NumericUpDown448.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown448.TabIndex = 285
        Me.NumericUpDown448.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox96
        '
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.Location = New System.Drawing.Point(19, 229)
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox96.TabIndex = 284
        Me.CheckBox96.UseVisualStyleBackColor = True
        '
        'Label127
        '
        Me.Label127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label127.Location = New System.Drawing.Point(8, 221)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(543, 33)
        Me.Label127.TabIndex = 287
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown449
        '
        Me.NumericUpDown449.Location = New System.Drawing.Point(485, 195)
        Me.NumericUpDown449.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown449.Name = "NumericUpDown449"
        Me.NumericUpDown449.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown449.TabIndex = 283
        Me.NumericUpDown449.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown450
        '
        Me.NumericUpDown450.Location = New System.Drawing.Point(411, 195)
        Me.NumericUpDown450.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown450.Name = "NumericUpDown450"
        Me.NumericUpDown450.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown450.TabIndex = 282
        Me.NumericUpDown450.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown451
        '
        Me.NumericUpDown451.Location = New System.Drawing.Point(342, 195)
        Me.NumericUpDown451.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown451.Name = "NumericUpDown451"
        Me.NumericUpDown451.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown451.TabIndex = 281
        Me.NumericUpDown451.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown452
        '
        Me.NumericUpDown452.Location = New System.Drawing.Point(271, 194)
        Me.NumericUpDown452.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown452.Name = "NumericUpDown452"
        Me.NumericUpDown452.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown452.TabIndex = 280
        Me.NumericUpDown452.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown453
        '
        Me.NumericUpDown453.Location = New System.Drawing.Point(195, 195)
        Me.NumericUpDown453.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown453.Name = "NumericUpDown453"
        Me.NumericUpDown453.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown453.TabIndex = 279
        Me.NumericUpDown453.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown454
        '
        Me.NumericUpDown454.Location = New System.Drawing.Point(125, 195)
        Me.NumericUpDown454.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown454.Name = "NumericUpDown454"
        Me.NumericUpDown454.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown454.TabIndex = 277
        Me.NumericUpDown454.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown455
        '
        Me.NumericUpDown455.Location = New System.Drawing.Point(54, 194)
        Me.NumericUpDown455.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown455.Name = "NumericUpDown455"
        Me.NumericUpDown455.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown455.TabIndex = 276
        Me.NumericUpDown455.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox97
        '
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.Location = New System.Drawing.Point(19, 197)
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox97.TabIndex = 275
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'Label128
        '
        Me.Label128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label128.Location = New System.Drawing.Point(8, 189)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(543, 33)
        Me.Label128.TabIndex = 278
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown456
        '
        Me.NumericUpDown456.Location = New System.Drawing.Point(485, 163)
        Me.NumericUpDown456.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown456.Name = "NumericUpDown456"
        Me.NumericUpDown456.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown456.TabIndex = 274
        Me.NumericUpDown456.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown457
        '
        Me.NumericUpDown457.Location = New System.Drawing.Point(411, 163)
        Me.NumericUpDown457.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown457.Name = "NumericUpDown457"
        Me.NumericUpDown457.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown457.TabIndex = 273
        Me.NumericUpDown457.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown458
        '
        Me.NumericUpDown458.Location = New System.Drawing.Point(342, 163)
        Me.NumericUpDown458.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown458.Name = "NumericUpDown458"
        Me.NumericUpDown458.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown458.TabIndex = 272
        Me.NumericUpDown458.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown459
        '
        Me.NumericUpDown459.Location = New System.Drawing.Point(271, 162)
        Me.NumericUpDown459.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown459.Name = "NumericUpDown459"
        Me.NumericUpDown459.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown459.TabIndex = 271
        Me.NumericUpDown459.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown460
        '
        Me.NumericUpDown460.Location = New System.Drawing.Point(195, 163)
        Me.NumericUpDown460.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown460.Name = "NumericUpDown460"
        Me.NumericUpDown460.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown460.TabIndex = 270
        Me.NumericUpDown460.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown461
        '
        Me.NumericUpDown461.Location = New System.Drawing.Point(125, 163)
        Me.NumericUpDown461.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown461.Name = "NumericUpDown461"
        Me.NumericUpDown461.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown461.TabIndex = 268
        Me.NumericUpDown461.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown462
        '
        Me.NumericUpDown462.Location = New System.Drawing.Point(54, 162)
        Me.NumericUpDown462.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown462.Name = "NumericUpDown462"
        Me.NumericUpDown462.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown462.TabIndex = 267
        Me.NumericUpDown462.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox98
        '
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.Location = New System.Drawing.Point(19, 165)
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox98.TabIndex = 266
        Me.CheckBox98.UseVisualStyleBackColor = True
        '
        'Label129
        '
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label129.Location = New System.Drawing.Point(8, 157)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(543, 33)
        Me.Label129.TabIndex = 269
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown463
        '
        Me.NumericUpDown463.Location = New System.Drawing.Point(485, 132)
        Me.NumericUpDown463.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown463.Name = "NumericUpDown463"
        Me.NumericUpDown463.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown463.TabIndex = 265
        Me.NumericUpDown463.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown464
        '
        Me.NumericUpDown464.Location = New System.Drawing.Point(411, 132)
        Me.NumericUpDown464.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown464.Name = "NumericUpDown464"
        Me.NumericUpDown464.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown464.TabIndex = 264
        Me.NumericUpDown464.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown465
        '
        Me.NumericUpDown465.Location = New System.Drawing.Point(342, 132)
        Me.NumericUpDown465.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown465.Name = "NumericUpDown465"
        Me.NumericUpDown465.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown465.TabIndex = 263
        Me.NumericUpDown465.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown466
        '
        Me.NumericUpDown466.Location = New System.Drawing.Point(271, 131)
        Me.NumericUpDown466.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown466.Name = "NumericUpDown466"
        Me.NumericUpDown466.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown466.TabIndex = 262
        Me.NumericUpDown466.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown467
        '
        Me.NumericUpDown467.Location = New System.Drawing.Point(195, 132)
        Me.NumericUpDown467.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown467.Name = "NumericUpDown467"
        Me.NumericUpDown467.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown467.TabIndex = 261
        Me.NumericUpDown467.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown468
        '
        Me.NumericUpDown468.Location = New System.Drawing.Point(125, 132)
        Me.NumericUpDown468.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown468.Name = "NumericUpDown468"
        Me.NumericUpDown468.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown468.TabIndex = 259
        Me.NumericUpDown468.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown469
        '
        Me.NumericUpDown469.Location = New System.Drawing.Point(54, 131)
        Me.NumericUpDown469.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown469.Name = "NumericUpDown469"
        Me.NumericUpDown469.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown469.TabIndex = 258
        Me.NumericUpDown469.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox99
        '
        Me.CheckBox99.AutoSize = True
        Me.CheckBox99.Location = New System.Drawing.Point(19, 134)
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox99.TabIndex = 257
        Me.CheckBox99.UseVisualStyleBackColor = True
        '
        'Label130
        '
        Me.Label130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label130.Location = New System.Drawing.Point(8, 126)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(543, 33)
        Me.Label130.TabIndex = 260
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown470
        '
        Me.NumericUpDown470.Location = New System.Drawing.Point(485, 100)
        Me.NumericUpDown470.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown470.Name = "NumericUpDown470"
        Me.NumericUpDown470.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown470.TabIndex = 256
        Me.NumericUpDown470.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown471
        '
        Me.NumericUpDown471.Location = New System.Drawing.Point(411, 100)
        Me.NumericUpDown471.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown471.Name = "NumericUpDown471"
        Me.NumericUpDown471.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown471.TabIndex = 255
        Me.NumericUpDown471.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown472
        '
        Me.NumericUpDown472.Location = New System.Drawing.Point(342, 100)
        Me.NumericUpDown472.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown472.Name = "NumericUpDown472"
        Me.NumericUpDown472.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown472.TabIndex = 254
        Me.NumericUpDown472.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown473
        '
        Me.NumericUpDown473.Location = New System.Drawing.Point(271, 99)
        Me.NumericUpDown473.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown473.Name = "NumericUpDown473"
        Me.NumericUpDown473.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown473.TabIndex = 253
        Me.NumericUpDown473.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown474
        '
        Me.NumericUpDown474.Location = New System.Drawing.Point(195, 100)
        Me.NumericUpDown474.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown474.Name = "NumericUpDown474"
        Me.NumericUpDown474.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown474.TabIndex = 252
        Me.NumericUpDown474.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown475
        '
        Me.NumericUpDown475.Location = New System.Drawing.Point(125, 100)
        Me.NumericUpDown475.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown475.Name = "NumericUpDown475"
        Me.NumericUpDown475.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown475.TabIndex = 250
        Me.NumericUpDown475.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown476
        '
        Me.NumericUpDown476.Location = New System.Drawing.Point(54, 99)
        Me.NumericUpDown476.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown476.Name = "NumericUpDown476"
        Me.NumericUpDown476.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown476.TabIndex = 249
        Me.NumericUpDown476.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox100
        '
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.Location = New System.Drawing.Point(19, 102)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox100.TabIndex = 248
        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'Label131
        '
        Me.Label131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label131.Location = New System.Drawing.Point(8, 94)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(543, 33)
        Me.Label131.TabIndex = 251
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown477
        '
        Me.NumericUpDown477.Location = New System.Drawing.Point(485, 68)
    End Sub
End Class
