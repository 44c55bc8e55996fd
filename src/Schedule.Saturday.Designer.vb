Partial Class Schedule
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改此过程。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.NumericUpDown351)
        Me.TabPage6.Controls.Add(Me.NumericUpDown352)
        Me.TabPage6.Controls.Add(Me.NumericUpDown353)
        Me.TabPage6.Controls.Add(Me.NumericUpDown354)
        Me.TabPage6.Controls.Add(Me.NumericUpDown355)
        Me.TabPage6.Controls.Add(Me.NumericUpDown356)
        Me.TabPage6.Controls.Add(Me.NumericUpDown357)
        Me.TabPage6.Controls.Add(Me.CheckBox83)
        Me.TabPage6.Controls.Add(Me.Label106)
        Me.TabPage6.Controls.Add(Me.NumericUpDown358)
        Me.TabPage6.Controls.Add(Me.NumericUpDown359)
        Me.TabPage6.Controls.Add(Me.NumericUpDown360)
        Me.TabPage6.Controls.Add(Me.NumericUpDown361)
        Me.TabPage6.Controls.Add(Me.NumericUpDown362)
        Me.TabPage6.Controls.Add(Me.NumericUpDown363)
        Me.TabPage6.Controls.Add(Me.NumericUpDown364)
        Me.TabPage6.Controls.Add(Me.CheckBox84)
        Me.TabPage6.Controls.Add(Me.Label107)
        Me.TabPage6.Controls.Add(Me.NumericUpDown365)
        Me.TabPage6.Controls.Add(Me.NumericUpDown366)
        Me.TabPage6.Controls.Add(Me.NumericUpDown367)
        Me.TabPage6.Controls.Add(Me.NumericUpDown368)
        Me.TabPage6.Controls.Add(Me.NumericUpDown369)
        Me.TabPage6.Controls.Add(Me.NumericUpDown370)
        Me.TabPage6.Controls.Add(Me.NumericUpDown371)
        Me.TabPage6.Controls.Add(Me.CheckBox85)
        Me.TabPage6.Controls.Add(Me.Label108)
        Me.TabPage6.Controls.Add(Me.NumericUpDown372)
        Me.TabPage6.Controls.Add(Me.NumericUpDown373)
        Me.TabPage6.Controls.Add(Me.NumericUpDown374)
        Me.TabPage6.Controls.Add(Me.NumericUpDown375)
        Me.TabPage6.Controls.Add(Me.NumericUpDown376)
        Me.TabPage6.Controls.Add(Me.NumericUpDown377)
        Me.TabPage6.Controls.Add(Me.NumericUpDown378)
        Me.TabPage6.Controls.Add(Me.CheckBox86)
        Me.TabPage6.Controls.Add(Me.Label109)
        Me.TabPage6.Controls.Add(Me.NumericUpDown379)
        Me.TabPage6.Controls.Add(Me.NumericUpDown380)
        Me.TabPage6.Controls.Add(Me.NumericUpDown381)
        Me.TabPage6.Controls.Add(Me.NumericUpDown382)
        Me.TabPage6.Controls.Add(Me.NumericUpDown383)
        Me.TabPage6.Controls.Add(Me.NumericUpDown384)
        Me.TabPage6.Controls.Add(Me.NumericUpDown385)
        Me.TabPage6.Controls.Add(Me.CheckBox87)
        Me.TabPage6.Controls.Add(Me.Label110)
        Me.TabPage6.Controls.Add(Me.NumericUpDown386)
        Me.TabPage6.Controls.Add(Me.NumericUpDown387)
        Me.TabPage6.Controls.Add(Me.NumericUpDown388)
        Me.TabPage6.Controls.Add(Me.NumericUpDown389)
        Me.TabPage6.Controls.Add(Me.NumericUpDown390)
        Me.TabPage6.Controls.Add(Me.NumericUpDown391)
        Me.TabPage6.Controls.Add(Me.NumericUpDown392)
        Me.TabPage6.Controls.Add(Me.CheckBox88)
        Me.TabPage6.Controls.Add(Me.Label111)
        Me.TabPage6.Controls.Add(Me.NumericUpDown393)
        Me.TabPage6.Controls.Add(Me.NumericUpDown394)
        Me.TabPage6.Controls.Add(Me.NumericUpDown395)
        Me.TabPage6.Controls.Add(Me.NumericUpDown396)
        Me.TabPage6.Controls.Add(Me.NumericUpDown397)
        Me.TabPage6.Controls.Add(Me.NumericUpDown398)
        Me.TabPage6.Controls.Add(Me.NumericUpDown399)
        Me.TabPage6.Controls.Add(Me.CheckBox89)
        Me.TabPage6.Controls.Add(Me.Label112)
        Me.TabPage6.Controls.Add(Me.NumericUpDown400)
        Me.TabPage6.Controls.Add(Me.NumericUpDown401)
        Me.TabPage6.Controls.Add(Me.NumericUpDown402)
        Me.TabPage6.Controls.Add(Me.NumericUpDown403)
        Me.TabPage6.Controls.Add(Me.NumericUpDown404)
        Me.TabPage6.Controls.Add(Me.NumericUpDown405)
        Me.TabPage6.Controls.Add(Me.NumericUpDown406)
        Me.TabPage6.Controls.Add(Me.CheckBox90)
        Me.TabPage6.Controls.Add(Me.Label113)
        Me.TabPage6.Controls.Add(Me.NumericUpDown407)
        Me.TabPage6.Controls.Add(Me.NumericUpDown408)
        Me.TabPage6.Controls.Add(Me.NumericUpDown409)
        Me.TabPage6.Controls.Add(Me.NumericUpDown410)
        Me.TabPage6.Controls.Add(Me.NumericUpDown411)
        Me.TabPage6.Controls.Add(Me.NumericUpDown412)
        Me.TabPage6.Controls.Add(Me.NumericUpDown413)
        Me.TabPage6.Controls.Add(Me.CheckBox91)
        Me.TabPage6.Controls.Add(Me.Label114)
        Me.TabPage6.Controls.Add(Me.NumericUpDown414)
        Me.TabPage6.Controls.Add(Me.NumericUpDown415)
        Me.TabPage6.Controls.Add(Me.NumericUpDown416)
        Me.TabPage6.Controls.Add(Me.Label115)
        Me.TabPage6.Controls.Add(Me.Label116)
        Me.TabPage6.Controls.Add(Me.Label117)
        Me.TabPage6.Controls.Add(Me.NumericUpDown417)
        Me.TabPage6.Controls.Add(Me.Label118)
        Me.TabPage6.Controls.Add(Me.NumericUpDown418)
        Me.TabPage6.Controls.Add(Me.Label119)
        Me.TabPage6.Controls.Add(Me.NumericUpDown419)
        Me.TabPage6.Controls.Add(Me.NumericUpDown420)
        Me.TabPage6.Controls.Add(Me.Label120)
        Me.TabPage6.Controls.Add(Me.Label121)
        Me.TabPage6.Controls.Add(Me.CheckBox92)
        Me.TabPage6.Controls.Add(Me.Label122)
        Me.TabPage6.Controls.Add(Me.Label123)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(559, 357)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Saturday"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'NumericUpDown351
        '
        Me.NumericUpDown351.Location = New System.Drawing.Point(485, 322)
        Me.NumericUpDown351.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown351.Name = "NumericUpDown351"
        Me.NumericUpDown351.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown351.TabIndex = 319
        Me.NumericUpDown351.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown352
        '
        Me.NumericUpDown352.Location = New System.Drawing.Point(411, 322)
        Me.NumericUpDown352.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown352.Name = "NumericUpDown352"
        Me.NumericUpDown352.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown352.TabIndex = 318
        Me.NumericUpDown352.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown353
        '
        Me.NumericUpDown353.Location = New System.Drawing.Point(342, 322)
        Me.NumericUpDown353.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown353.Name = "NumericUpDown353"
        Me.NumericUpDown353.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown353.TabIndex = 317
        Me.NumericUpDown353.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown354
        '
        Me.NumericUpDown354.Location = New System.Drawing.Point(271, 321)
        Me.NumericUpDown354.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown354.Name = "NumericUpDown354"
        Me.NumericUpDown354.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown354.TabIndex = 316
        Me.NumericUpDown354.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown355
        '
        Me.NumericUpDown355.Location = New System.Drawing.Point(195, 322)
        Me.NumericUpDown355.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown355.Name = "NumericUpDown355"
        Me.NumericUpDown355.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown355.TabIndex = 315
        Me.NumericUpDown355.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown356
        '
        Me.NumericUpDown356.Location = New System.Drawing.Point(125, 322)
        Me.NumericUpDown356.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown356.Name = "NumericUpDown356"
        Me.NumericUpDown356.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown356.TabIndex = 313
        Me.NumericUpDown356.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown357
        '
        Me.NumericUpDown357.Location = New System.Drawing.Point(54, 321)
        Me.NumericUpDown357.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown357.Name = "NumericUpDown357"
        Me.NumericUpDown357.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown357.TabIndex = 312
        Me.NumericUpDown357.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Location = New System.Drawing.Point(19, 324)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox83.TabIndex = 311
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.Location = New System.Drawing.Point(8, 316)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(543, 33)
        Me.Label106.TabIndex = 314
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown358
        '
        Me.NumericUpDown358.Location = New System.Drawing.Point(485, 290)
        Me.NumericUpDown358.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown358.Name = "NumericUpDown358"
        Me.NumericUpDown358.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown358.TabIndex = 310
        Me.NumericUpDown358.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown359
        '
        Me.NumericUpDown359.Location = New System.Drawing.Point(411, 290)
        Me.NumericUpDown359.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown359.Name = "NumericUpDown359"
        Me.NumericUpDown359.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown359.TabIndex = 309
        Me.NumericUpDown359.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown360
        '
        Me.NumericUpDown360.Location = New System.Drawing.Point(342, 290)
        Me.NumericUpDown360.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown360.Name = "NumericUpDown360"
        Me.NumericUpDown360.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown360.TabIndex = 308
        Me.NumericUpDown360.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown361
        '
        Me.NumericUpDown361.Location = New System.Drawing.Point(271, 289)
        Me.NumericUpDown361.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown361.Name = "NumericUpDown361"
        Me.NumericUpDown361.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown361.TabIndex = 307
        Me.NumericUpDown361.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown362
        '
        Me.NumericUpDown362.Location = New System.Drawing.Point(195, 290)
        Me.NumericUpDown362.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown362.Name = "NumericUpDown362"
        Me.NumericUpDown362.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown362.TabIndex = 306
        Me.NumericUpDown362.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown363
        '
        Me.NumericUpDown363.Location = New System.Drawing.Point(125, 290)
        Me.NumericUpDown363.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown363.Name = "NumericUpDown363"
        Me.NumericUpDown363.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown363.TabIndex = 304
        Me.NumericUpDown363.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown364
        '
        Me.NumericUpDown364.Location = New System.Drawing.Point(54, 289)
        Me.NumericUpDown364.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown364.Name = "NumericUpDown364"
        Me.NumericUpDown364.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown364.TabIndex = 303
        Me.NumericUpDown364.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox84
        '
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Location = New System.Drawing.Point(19, 292)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox84.TabIndex = 302
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Location = New System.Drawing.Point(8, 284)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(543, 33)
        Me.Label107.TabIndex = 305
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown365
        '
        Me.NumericUpDown365.Location = New System.Drawing.Point(485, 259)
        Me.NumericUpDown365.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown365.Name = "NumericUpDown365"
        Me.NumericUpDown365.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown365.TabIndex = 301
        Me.NumericUpDown365.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown366
        '
        Me.NumericUpDown366.Location = New System.Drawing.Point(411, 259)
        Me.NumericUpDown366.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown366.Name = "NumericUpDown366"
        Me.NumericUpDown366.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown366.TabIndex = 300
        Me.NumericUpDown366.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown367
        '
        Me.NumericUpDown367.Location = New System.Drawing.Point(342, 259)
        Me.NumericUpDown367.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown367.Name = "NumericUpDown367"
        Me.NumericUpDown367.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown367.TabIndex = 299
        Me.NumericUpDown367.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown368
        '
        Me.NumericUpDown368.Location = New System.Drawing.Point(271, 258)
        Me.NumericUpDown368.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown368.Name = "NumericUpDown368"
        Me.NumericUpDown368.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown368.TabIndex = 298
        Me.NumericUpDown368.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown369
        '
        Me.NumericUpDown369.Location = New System.Drawing.Point(195, 259)
        Me.NumericUpDown369.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown369.Name = "NumericUpDown369"
        Me.NumericUpDown369.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown369.TabIndex = 297
        Me.NumericUpDown369.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown370
        '
        Me.NumericUpDown370.Location = New System.Drawing.Point(125, 259)
        Me.NumericUpDown370.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown370.Name = "NumericUpDown370"
        Me.NumericUpDown370.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown370.TabIndex = 295
        Me.NumericUpDown370.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown371
        '
        Me.NumericUpDown371.Location = New System.Drawing.Point(54, 258)
        Me.NumericUpDown371.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown371.Name = "NumericUpDown371"
        Me.NumericUpDown371.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown371.TabIndex = 294
        Me.NumericUpDown371.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox85
        '
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Location = New System.Drawing.Point(19, 261)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox85.TabIndex = 293
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Location = New System.Drawing.Point(8, 253)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(543, 33)
        Me.Label108.TabIndex = 296
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown372
        '
        Me.NumericUpDown372.Location = New System.Drawing.Point(485, 227)
        Me.NumericUpDown372.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown372.Name = "NumericUpDown372"
        Me.NumericUpDown372.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown372.TabIndex = 292
        Me.NumericUpDown372.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown373
        '
        Me.NumericUpDown373.Location = New System.Drawing.Point(411, 227)
        Me.NumericUpDown373.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown373.Name = "NumericUpDown373"
        Me.NumericUpDown373.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown373.TabIndex = 291
        Me.NumericUpDown373.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown374
        '
        Me.NumericUpDown374.Location = New System.Drawing.Point(342, 227)
        Me.NumericUpDown374.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown374.Name = "NumericUpDown374"
        Me.NumericUpDown374.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown374.TabIndex = 290
        Me.NumericUpDown374.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown375
        '
        Me.NumericUpDown375.Location = New System.Drawing.Point(271, 226)
        Me.NumericUpDown375.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown375.Name = "NumericUpDown375"
        Me.NumericUpDown375.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown375.TabIndex = 289
        Me.NumericUpDown375.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown376
        '
        Me.NumericUpDown376.Location = New System.Drawing.Point(195, 227)
        Me.NumericUpDown376.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown376.Name = "NumericUpDown376"
        Me.NumericUpDown376.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown376.TabIndex = 288
        Me.NumericUpDown376.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown377
        '
        Me.NumericUpDown377.Location = New System.Drawing.Point(125, 227)
        Me.NumericUpDown377.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown377.Name = "NumericUpDown377"
        Me.NumericUpDown377.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown377.TabIndex = 286
        Me.NumericUpDown377.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown378
        '
        Me.NumericUpDown378.Location = New System.Drawing.Point(54, 226)
        Me.NumericUpDown378.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown378.Name = "NumericUpDown378"
        Me.NumericUpDown378.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown378.TabIndex = 285
        Me.NumericUpDown378.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox86
        '
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Location = New System.Drawing.Point(19, 229)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox86.TabIndex = 284
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'Label109
        '
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.Location = New System.Drawing.Point(8, 221)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(543, 33)
        Me.Label109.TabIndex = 287
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown379
        '
        Me.NumericUpDown379.Location = New System.Drawing.Point(485, 195)
        Me.NumericUpDown379.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown379.Name = "NumericUpDown379"
        Me.NumericUpDown379.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown379.TabIndex = 283
        Me.NumericUpDown379.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown380
        '
        Me.NumericUpDown380.Location = New System.Drawing.Point(411, 195)
        Me.NumericUpDown380.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown380.Name = "NumericUpDown380"
        Me.NumericUpDown380.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown380.TabIndex = 282
        Me.NumericUpDown380.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown381
        '
        Me.NumericUpDown381.Location = New System.Drawing.Point(342, 195)
        Me.NumericUpDown381.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown381.Name = "NumericUpDown381"
        Me.NumericUpDown381.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown381.TabIndex = 281
        Me.NumericUpDown381.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown382
        '
        Me.NumericUpDown382.Location = New System.Drawing.Point(271, 194)
        Me.NumericUpDown382.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown382.Name = "NumericUpDown382"
        Me.NumericUpDown382.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown382.TabIndex = 280
        Me.NumericUpDown382.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown383
        '
        Me.NumericUpDown383.Location = New System.Drawing.Point(195, 195)
        Me.NumericUpDown383.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown383.Name = "NumericUpDown383"
        Me.NumericUpDown383.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown383.TabIndex = 279
        Me.NumericUpDown383.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown384
        '
        Me.NumericUpDown384.Location = New System.Drawing.Point(125, 195)
        Me.NumericUpDown384.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown384.Name = "NumericUpDown384"
        Me.NumericUpDown384.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown384.TabIndex = 277
        Me.NumericUpDown384.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown385
        '
        Me.NumericUpDown385.Location = New System.Drawing.Point(54, 194)
        Me.NumericUpDown385.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown385.Name = "NumericUpDown385"
        Me.NumericUpDown385.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown385.TabIndex = 276
        Me.NumericUpDown385.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox87
        '
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Location = New System.Drawing.Point(19, 197)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox87.TabIndex = 275
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'Label110
        '
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.Location = New System.Drawing.Point(8, 189)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(543, 33)
        Me.Label110.TabIndex = 278
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown386
        '
        Me.NumericUpDown386.Location = New System.Drawing.Point(485, 163)
        Me.NumericUpDown386.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown386.Name = "NumericUpDown386"
        Me.NumericUpDown386.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown386.TabIndex = 274
        Me.NumericUpDown386.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown387
        '
        Me.NumericUpDown387.Location = New System.Drawing.Point(411, 163)
        Me.NumericUpDown387.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown387.Name = "NumericUpDown387"
        Me.NumericUpDown387.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown387.TabIndex = 273
        Me.NumericUpDown387.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown388
        '
        Me.NumericUpDown388.Location = New System.Drawing.Point(342, 163)
        Me.NumericUpDown388.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown388.Name = "NumericUpDown388"
        Me.NumericUpDown388.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown388.TabIndex = 272
        Me.NumericUpDown388.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown389
        '
        Me.NumericUpDown389.Location = New System.Drawing.Point(271, 162)
        Me.NumericUpDown389.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown389.Name = "NumericUpDown389"
        Me.NumericUpDown389.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown389.TabIndex = 271
        Me.NumericUpDown389.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown390
        '
        Me.NumericUpDown390.Location = New System.Drawing.Point(195, 163)
        Me.NumericUpDown390.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown390.Name = "NumericUpDown390"
        Me.NumericUpDown390.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown390.TabIndex = 270
        Me.NumericUpDown390.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown391
        '
        Me.NumericUpDown391.Location = New System.Drawing.Point(125, 163)
        Me.NumericUpDown391.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown391.Name = "NumericUpDown391"
        Me.NumericUpDown391.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown391.TabIndex = 268
        Me.NumericUpDown391.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown392
        '
        Me.NumericUpDown392.Location = New System.Drawing.Point(54, 162)
        Me.NumericUpDown392.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown392.Name = "NumericUpDown392"
        Me.NumericUpDown392.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown392.TabIndex = 267
        Me.NumericUpDown392.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Location = New System.Drawing.Point(19, 165)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox88.TabIndex = 266
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'Label111
        '
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Location = New System.Drawing.Point(8, 157)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(543, 33)
        Me.Label111.TabIndex = 269
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown393
        '
        Me.NumericUpDown393.Location = New System.Drawing.Point(485, 132)
        Me.NumericUpDown393.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown393.Name = "NumericUpDown393"
        Me.NumericUpDown393.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown393.TabIndex = 265
        Me.NumericUpDown393.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown394
        '
        Me.NumericUpDown394.Location = New System.Drawing.Point(411, 132)
        Me.NumericUpDown394.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown394.Name = "NumericUpDown394"
        Me.NumericUpDown394.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown394.TabIndex = 264
        Me.NumericUpDown394.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown395
        '
        Me.NumericUpDown395.Location = New System.Drawing.Point(342, 132)
        Me.NumericUpDown395.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown395.Name = "NumericUpDown395"
        Me.NumericUpDown395.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown395.TabIndex = 263
        Me.NumericUpDown395.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown396
        '
        Me.NumericUpDown396.Location = New System.Drawing.Point(271, 131)
        Me.NumericUpDown396.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown396.Name = "NumericUpDown396"
        Me.NumericUpDown396.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown396.TabIndex = 262
        Me.NumericUpDown396.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown397
        '
        Me.NumericUpDown397.Location = New System.Drawing.Point(195, 132)
        Me.NumericUpDown397.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown397.Name = "NumericUpDown397"
        Me.NumericUpDown397.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown397.TabIndex = 261
        Me.NumericUpDown397.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown398
        '
        Me.NumericUpDown398.Location = New System.Drawing.Point(125, 132)
        Me.NumericUpDown398.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown398.Name = "NumericUpDown398"
        Me.NumericUpDown398.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown398.TabIndex = 259
        Me.NumericUpDown398.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown399
        '
        Me.NumericUpDown399.Location = New System.Drawing.Point(54, 131)
        Me.NumericUpDown399.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown399.Name = "NumericUpDown399"
        Me.NumericUpDown399.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown399.TabIndex = 258
        Me.NumericUpDown399.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox89
        '
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Location = New System.Drawing.Point(19, 134)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox89.TabIndex = 257
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'Label112
        '
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.Location = New System.Drawing.Point(8, 126)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(543, 33)
        Me.Label112.TabIndex = 260
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown400
        '
        Me.NumericUpDown400.Location = New System.Drawing.Point(485, 100)
        Me.NumericUpDown400.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown400.Name = "NumericUpDown400"
        Me.NumericUpDown400.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown400.TabIndex = 256
        Me.NumericUpDown400.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown401
        '
        Me.NumericUpDown401.Location = New System.Drawing.Point(411, 100)
        Me.NumericUpDown401.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown401.Name = "NumericUpDown401"
        Me.NumericUpDown401.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown401.TabIndex = 255
        Me.NumericUpDown401.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown402
        '
        Me.NumericUpDown402.Location = New System.Drawing.Point(342, 100)
        Me.NumericUpDown402.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown402.Name = "NumericUpDown402"
        Me.NumericUpDown402.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown402.TabIndex = 254
        Me.NumericUpDown402.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown403
        '
        Me.NumericUpDown403.Location = New System.Drawing.Point(271, 99)
        Me.NumericUpDown403.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown403.Name = "NumericUpDown403"
        Me.NumericUpDown403.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown403.TabIndex = 253
        Me.NumericUpDown403.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown404
        '
        Me.NumericUpDown404.Location = New System.Drawing.Point(195, 100)
        Me.NumericUpDown404.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown404.Name = "NumericUpDown404"
        Me.NumericUpDown404.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown404.TabIndex = 252
        Me.NumericUpDown404.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown405
        '
        Me.NumericUpDown405.Location = New System.Drawing.Point(125, 100)
        Me.NumericUpDown405.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown405.Name = "NumericUpDown405"
        Me.NumericUpDown405.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown405.TabIndex = 250
        Me.NumericUpDown405.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown406
        '
        Me.NumericUpDown406.Location = New System.Drawing.Point(54, 99)
        Me.NumericUpDown406.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown406.Name = "NumericUpDown406"
        Me.NumericUpDown406.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown406.TabIndex = 249
        Me.NumericUpDown406.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox90
        '
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Location = New System.Drawing.Point(19, 102)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox90.TabIndex = 248
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'Label113
        '
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.Location = New System.Drawing.Point(8, 94)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(543, 33)
        Me.Label113.TabIndex = 251
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown407
        '
        Me.NumericUpDown407.Location = New System.Drawing.Point(485, 68)
        Me.NumericUpDown407.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown407.Name = "NumericUpDown407"
        Me.NumericUpDown407.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown407.TabIndex = 247
        Me.NumericUpDown407.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown408
        '
        Me.NumericUpDown408.Location = New System.Drawing.Point(411, 68)
        Me.NumericUpDown408.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown408.Name = "NumericUpDown408"
        Me.NumericUpDown408.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown408.TabIndex = 246
        Me.NumericUpDown408.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown409
        '
        Me.NumericUpDown409.Location = New System.Drawing.Point(342, 68)
        Me.NumericUpDown409.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown409.Name = "NumericUpDown409"
        Me.NumericUpDown409.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown409.TabIndex = 245
        Me.NumericUpDown409.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown410
        '
        Me.NumericUpDown410.Location = New System.Drawing.Point(271, 67)
        Me.NumericUpDown410.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown410.Name = "NumericUpDown410"
        Me.NumericUpDown410.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown410.TabIndex = 244
        Me.NumericUpDown410.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown411
        '
        Me.NumericUpDown411.Location = New System.Drawing.Point(195, 68)
        Me.NumericUpDown411.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown411.Name = "NumericUpDown411"
        Me.NumericUpDown411.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown411.TabIndex = 243
        Me.NumericUpDown411.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown412
        '
        Me.NumericUpDown412.Location = New System.Drawing.Point(125, 68)
        Me.NumericUpDown412.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown412.Name = "NumericUpDown412"
        Me.NumericUpDown412.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown412.TabIndex = 241
        Me.NumericUpDown412.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown413
        '
        Me.NumericUpDown413.Location = New System.Drawing.Point(54, 67)
        Me.NumericUpDown413.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown413.Name = "NumericUpDown413"
        Me.NumericUpDown413.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown413.TabIndex = 240
        Me.NumericUpDown413.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox91
        '
        Me.CheckBox91.AutoSize = True
        Me.CheckBox91.Location = New System.Drawing.Point(19, 70)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox91.TabIndex = 239
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'Label114
        '
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.Location = New System.Drawing.Point(8, 62)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(543, 33)
        Me.Label114.TabIndex = 242
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown414
        '
        Me.NumericUpDown414.Location = New System.Drawing.Point(485, 36)
        Me.NumericUpDown414.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown414.Name = "NumericUpDown414"
        Me.NumericUpDown414.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown414.TabIndex = 238
        Me.NumericUpDown414.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown415
        '
        Me.NumericUpDown415.Location = New System.Drawing.Point(411, 36)
        Me.NumericUpDown415.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown415.Name = "NumericUpDown415"
        Me.NumericUpDown415.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown415.TabIndex = 237
        Me.NumericUpDown415.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown416
        '
        Me.NumericUpDown416.Location = New System.Drawing.Point(342, 36)
        Me.NumericUpDown416.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown416.Name = "NumericUpDown416"
        Me.NumericUpDown416.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown416.TabIndex = 236
        Me.NumericUpDown416.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label115
        '
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
