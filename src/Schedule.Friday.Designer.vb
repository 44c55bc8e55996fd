Partial Class Schedule
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'TabPage5
        '
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(559, 357)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Friday"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'NumericUpDown281
        '
        Me.NumericUpDown281.Location = New System.Drawing.Point(485, 322)
        Me.NumericUpDown281.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown281.Name = "NumericUpDown281"
        Me.NumericUpDown281.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown281.TabIndex = 319
        Me.NumericUpDown281.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown282
        '
        Me.NumericUpDown282.Location = New System.Drawing.Point(411, 322)
        Me.NumericUpDown282.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown282.Name = "NumericUpDown282"
        Me.NumericUpDown282.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown282.TabIndex = 318
        Me.NumericUpDown282.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown283
        '
        Me.NumericUpDown283.Location = New System.Drawing.Point(342, 322)
        Me.NumericUpDown283.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown283.Name = "NumericUpDown283"
        Me.NumericUpDown283.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown283.TabIndex = 317
        Me.NumericUpDown283.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown284
        '
        Me.NumericUpDown284.Location = New System.Drawing.Point(271, 321)
        Me.NumericUpDown284.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown284.Name = "NumericUpDown284"
        Me.NumericUpDown284.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown284.TabIndex = 316
        Me.NumericUpDown284.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown285
        '
        Me.NumericUpDown285.Location = New System.Drawing.Point(195, 322)
        Me.NumericUpDown285.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown285.Name = "NumericUpDown285"
        Me.NumericUpDown285.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown285.TabIndex = 315
        Me.NumericUpDown285.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown286
        '
        Me.NumericUpDown286.Location = New System.Drawing.Point(125, 322)
        Me.NumericUpDown286.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown286.Name = "NumericUpDown286"
        Me.NumericUpDown286.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown286.TabIndex = 313
        Me.NumericUpDown286.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown287
        '
        Me.NumericUpDown287.Location = New System.Drawing.Point(54, 321)
        Me.NumericUpDown287.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown287.Name = "NumericUpDown287"
        Me.NumericUpDown287.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown287.TabIndex = 312
        Me.NumericUpDown287.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Location = New System.Drawing.Point(19, 324)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox73.TabIndex = 311
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Location = New System.Drawing.Point(8, 316)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(543, 33)
        Me.Label88.TabIndex = 314
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown288
        '
        Me.NumericUpDown288.Location = New System.Drawing.Point(485, 290)
        Me.NumericUpDown288.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown288.Name = "NumericUpDown288"
        Me.NumericUpDown288.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown288.TabIndex = 310
        Me.NumericUpDown288.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown289
        '
        Me.NumericUpDown289.Location = New System.Drawing.Point(411, 290)
        Me.NumericUpDown289.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown289.Name = "NumericUpDown289"
        Me.NumericUpDown289.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown289.TabIndex = 309
        Me.NumericUpDown289.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown290
        '
        Me.NumericUpDown290.Location = New System.Drawing.Point(342, 290)
        Me.NumericUpDown290.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown290.Name = "NumericUpDown290"
        Me.NumericUpDown290.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown290.TabIndex = 308
        Me.NumericUpDown290.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown291
        '
        Me.NumericUpDown291.Location = New System.Drawing.Point(271, 289)
        Me.NumericUpDown291.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown291.Name = "NumericUpDown291"
        Me.NumericUpDown291.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown291.TabIndex = 307
        Me.NumericUpDown291.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown292
        '
        Me.NumericUpDown292.Location = New System.Drawing.Point(195, 290)
        Me.NumericUpDown292.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown292.Name = "NumericUpDown292"
        Me.NumericUpDown292.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown292.TabIndex = 306
        Me.NumericUpDown292.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown293
        '
        Me.NumericUpDown293.Location = New System.Drawing.Point(125, 290)
        Me.NumericUpDown293.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown293.Name = "NumericUpDown293"
        Me.NumericUpDown293.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown293.TabIndex = 304
        Me.NumericUpDown293.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown294
        '
        Me.NumericUpDown294.Location = New System.Drawing.Point(54, 289)
        Me.NumericUpDown294.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown294.Name = "NumericUpDown294"
        Me.NumericUpDown294.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown294.TabIndex = 303
        Me.NumericUpDown294.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(19, 292)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox74.TabIndex = 302
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Location = New System.Drawing.Point(8, 284)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(543, 33)
        Me.Label89.TabIndex = 305
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown295
        '
        Me.NumericUpDown295.Location = New System.Drawing.Point(485, 259)
        Me.NumericUpDown295.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown295.Name = "NumericUpDown295"
        Me.NumericUpDown295.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown295.TabIndex = 301
        Me.NumericUpDown295.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown296
        '
        Me.NumericUpDown296.Location = New System.Drawing.Point(411, 259)
        Me.NumericUpDown296.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown296.Name = "NumericUpDown296"
        Me.NumericUpDown296.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown296.TabIndex = 300
        Me.NumericUpDown296.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown297
        '
        Me.NumericUpDown297.Location = New System.Drawing.Point(342, 259)
        Me.NumericUpDown297.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown297.Name = "NumericUpDown297"
        Me.NumericUpDown297.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown297.TabIndex = 299
        Me.NumericUpDown297.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown298
        '
        Me.NumericUpDown298.Location = New System.Drawing.Point(271, 258)
        Me.NumericUpDown298.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown298.Name = "NumericUpDown298"
        Me.NumericUpDown298.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown298.TabIndex = 298
        Me.NumericUpDown298.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown299
        '
        Me.NumericUpDown299.Location = New System.Drawing.Point(195, 259)
        Me.NumericUpDown299.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown299.Name = "NumericUpDown299"
        Me.NumericUpDown299.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown299.TabIndex = 297
        Me.NumericUpDown299.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown300
        '
        Me.NumericUpDown300.Location = New System.Drawing.Point(125, 259)
        Me.NumericUpDown300.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown300.Name = "NumericUpDown300"
        Me.NumericUpDown300.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown300.TabIndex = 295
        Me.NumericUpDown300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown301
        '
        Me.NumericUpDown301.Location = New System.Drawing.Point(54, 258)
        Me.NumericUpDown301.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown301.Name = "NumericUpDown301"
        Me.NumericUpDown301.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown301.TabIndex = 294
        Me.NumericUpDown301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Location = New System.Drawing.Point(19, 261)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox75.TabIndex = 293
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Location = New System.Drawing.Point(8, 253)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(543, 33)
        Me.Label90.TabIndex = 296
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown302
        '
        Me.NumericUpDown302.Location = New System.Drawing.Point(485, 227)
        Me.NumericUpDown302.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown302.Name = "NumericUpDown302"
        Me.NumericUpDown302.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown302.TabIndex = 292
        Me.NumericUpDown302.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown303
        '
        Me.NumericUpDown303.Location = New System.Drawing.Point(411, 227)
        Me.NumericUpDown303.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown303.Name = "NumericUpDown303"
        Me.NumericUpDown303.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown303.TabIndex = 291
        Me.NumericUpDown303.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown304
        '
        Me.NumericUpDown304.Location = New System.Drawing.Point(342, 227)
        Me.NumericUpDown304.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown304.Name = "NumericUpDown304"
        Me.NumericUpDown304.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown304.TabIndex = 290
        Me.NumericUpDown304.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown305
        '
        Me.NumericUpDown305.Location = New System.Drawing.Point(271, 226)
        Me.NumericUpDown305.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown305.Name = "NumericUpDown305"
        Me.NumericUpDown305.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown305.TabIndex = 289
        Me.NumericUpDown305.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown306
        '
        Me.NumericUpDown306.Location = New System.Drawing.Point(195, 227)
        Me.NumericUpDown306.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown306.Name = "NumericUpDown306"
        Me.NumericUpDown306.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown306.TabIndex = 288
        Me.NumericUpDown306.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown307
        '
        Me.NumericUpDown307.Location = New System.Drawing.Point(125, 227)
        Me.NumericUpDown307.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown307.Name = "NumericUpDown307"
        Me.NumericUpDown307.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown307.TabIndex = 286
        Me.NumericUpDown307.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown308
        '
        Me.NumericUpDown308.Location = New System.Drawing.Point(54, 226)
        Me.NumericUpDown308.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown308.Name = "NumericUpDown308"
        Me.NumericUpDown308.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown308.TabIndex = 285
        Me.NumericUpDown308.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Location = New System.Drawing.Point(19, 229)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox76.TabIndex = 284
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Location = New System.Drawing.Point(8, 221)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(543, 33)
        Me.Label91.TabIndex = 287
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown309
        '
        Me.NumericUpDown309.Location = New System.Drawing.Point(485, 195)
        Me.NumericUpDown309.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown309.Name = "NumericUpDown309"
        Me.NumericUpDown309.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown309.TabIndex = 283
        Me.NumericUpDown309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown310
        '
        Me.NumericUpDown310.Location = New System.Drawing.Point(411, 195)
        Me.NumericUpDown310.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown310.Name = "NumericUpDown310"
        Me.NumericUpDown310.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown310.TabIndex = 282
        Me.NumericUpDown310.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown311
        '
        Me.NumericUpDown311.Location = New System.Drawing.Point(342, 195)
        Me.NumericUpDown311.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown311.Name = "NumericUpDown311"
        Me.NumericUpDown311.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown311.TabIndex = 281
        Me.NumericUpDown311.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown312
        '
        Me.NumericUpDown312.Location = New System.Drawing.Point(271, 194)
        Me.NumericUpDown312.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown312.Name = "NumericUpDown312"
        Me.NumericUpDown312.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown312.TabIndex = 280
        Me.NumericUpDown312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown313
        '
        Me.NumericUpDown313.Location = New System.Drawing.Point(195, 195)
        Me.NumericUpDown313.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown313.Name = "NumericUpDown313"
        Me.NumericUpDown313.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown313.TabIndex = 279
        Me.NumericUpDown313.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown314
        '
        Me.NumericUpDown314.Location = New System.Drawing.Point(125, 195)
        Me.NumericUpDown314.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown314.Name = "NumericUpDown314"
        Me.NumericUpDown314.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown314.TabIndex = 277
        Me.NumericUpDown314.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown315
        '
        Me.NumericUpDown315.Location = New System.Drawing.Point(54, 194)
        Me.NumericUpDown315.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown315.Name = "NumericUpDown315"
        Me.NumericUpDown315.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown315.TabIndex = 276
        Me.NumericUpDown315.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Location = New System.Drawing.Point(19, 197)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox77.TabIndex = 275
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Location = New System.Drawing.Point(8, 189)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(543, 33)
        Me.Label92.TabIndex = 278
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown316
        '
        Me.NumericUpDown316.Location = New System.Drawing.Point(485, 163)
        Me.NumericUpDown316.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown316.Name = "NumericUpDown316"
        Me.NumericUpDown316.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown316.TabIndex = 274
        Me.NumericUpDown316.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown317
        '
        Me.NumericUpDown317.Location = New System.Drawing.Point(411, 163)
        Me.NumericUpDown317.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown317.Name = "NumericUpDown317"
        Me.NumericUpDown317.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown317.TabIndex = 273
        Me.NumericUpDown317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown318
        '
        Me.NumericUpDown318.Location = New System.Drawing.Point(342, 163)
        Me.NumericUpDown318.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown318.Name = "NumericUpDown318"
        Me.NumericUpDown318.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown318.TabIndex = 272
        Me.NumericUpDown318.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown319
        '
        Me.NumericUpDown319.Location = New System.Drawing.Point(271, 162)
        Me.NumericUpDown319.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown319.Name = "NumericUpDown319"
        Me.NumericUpDown319.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown319.TabIndex = 271
        Me.NumericUpDown319.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown320
        '
        Me.NumericUpDown320.Location = New System.Drawing.Point(195, 163)
        Me.NumericUpDown320.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown320.Name = "NumericUpDown320"
        Me.NumericUpDown320.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown320.TabIndex = 270
        Me.NumericUpDown320.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown321
        '
        Me.NumericUpDown321.Location = New System.Drawing.Point(125, 163)
        Me.NumericUpDown321.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown321.Name = "NumericUpDown321"
        Me.NumericUpDown321.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown321.TabIndex = 268
        Me.NumericUpDown321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown322
        '
        Me.NumericUpDown322.Location = New System.Drawing.Point(54, 162)
        Me.NumericUpDown322.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown322.Name = "NumericUpDown322"
        Me.NumericUpDown322.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown322.TabIndex = 267
        Me.NumericUpDown322.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Location = New System.Drawing.Point(19, 165)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox78.TabIndex = 266
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Location = New System.Drawing.Point(8, 157)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(543, 33)
        Me.Label93.TabIndex = 269
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown323
        '
        Me.NumericUpDown323.Location = New System.Drawing.Point(485, 132)
        Me.NumericUpDown323.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown323.Name = "NumericUpDown323"
        Me.NumericUpDown323.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown323.TabIndex = 265
        Me.NumericUpDown323.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown324
        '
        Me.NumericUpDown324.Location = New System.Drawing.Point(411, 132)
        Me.NumericUpDown324.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown324.Name = "NumericUpDown324"
        Me.NumericUpDown324.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown324.TabIndex = 264
        Me.NumericUpDown324.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown325
        '
        Me.NumericUpDown325.Location = New System.Drawing.Point(342, 132)
        Me.NumericUpDown325.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown325.Name = "NumericUpDown325"
        Me.NumericUpDown325.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown325.TabIndex = 263
        Me.NumericUpDown325.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown326
        '
        Me.NumericUpDown326.Location = New System.Drawing.Point(271, 131)
        Me.NumericUpDown326.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown326.Name = "NumericUpDown326"
        Me.NumericUpDown326.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown326.TabIndex = 262
        Me.NumericUpDown326.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown327
        '
        Me.NumericUpDown327.Location = New System.Drawing.Point(195, 132)
        Me.NumericUpDown327.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown327.Name = "NumericUpDown327"
        Me.NumericUpDown327.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown327.TabIndex = 261
        Me.NumericUpDown327.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown328
        '
        Me.NumericUpDown328.Location = New System.Drawing.Point(125, 132)
        Me.NumericUpDown328.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown328.Name = "NumericUpDown328"
        Me.NumericUpDown328.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown328.TabIndex = 259
        Me.NumericUpDown328.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown329
        '
        Me.NumericUpDown329.Location = New System.Drawing.Point(54, 131)
        Me.NumericUpDown329.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown329.Name = "NumericUpDown329"
        Me.NumericUpDown329.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown329.TabIndex = 258
        Me.NumericUpDown329.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Location = New System.Drawing.Point(19, 134)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox79.TabIndex = 257
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'Label94
        '
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.Location = New System.Drawing.Point(8, 126)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(543, 33)
        Me.Label94.TabIndex = 260
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown330
        '
        Me.NumericUpDown330.Location = New System.Drawing.Point(485, 100)
        Me.NumericUpDown330.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown330.Name = "NumericUpDown330"
        Me.NumericUpDown330.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown330.TabIndex = 256
        Me.NumericUpDown330.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown331
        '
        Me.NumericUpDown331.Location = New System.Drawing.Point(411, 100)
        Me.NumericUpDown331.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown331.Name = "NumericUpDown331"
        Me.NumericUpDown331.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown331.TabIndex = 255
        Me.NumericUpDown331.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown332
        '
        Me.NumericUpDown332.Location = New System.Drawing.Point(342, 100)
        Me.NumericUpDown332.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown332.Name = "NumericUpDown332"
        Me.NumericUpDown332.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown332.TabIndex = 254
        Me.NumericUpDown332.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown333
        '
        Me.NumericUpDown333.Location = New System.Drawing.Point(271, 99)
        Me.NumericUpDown333.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown333.Name = "NumericUpDown333"
        Me.NumericUpDown333.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown333.TabIndex = 253
        Me.NumericUpDown333.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown334
        '
        Me.NumericUpDown334.Location = New System.Drawing.Point(195, 100)
        Me.NumericUpDown334.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown334.Name = "NumericUpDown334"
        Me.NumericUpDown334.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown334.TabIndex = 252
        Me.NumericUpDown334.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown335
        '
        Me.NumericUpDown335.Location = New System.Drawing.Point(125, 100)
        Me.NumericUpDown335.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown335.Name = "NumericUpDown335"
        Me.NumericUpDown335.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown335.TabIndex = 250
        Me.NumericUpDown335.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown336
        '
        Me.NumericUpDown336.Location = New System.Drawing.Point(54, 99)
        Me.NumericUpDown336.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown336.Name = "NumericUpDown336"
        Me.NumericUpDown336.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown336.TabIndex = 249
        Me.NumericUpDown336.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Location = New System.Drawing.Point(19, 102)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox80.TabIndex = 248
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.Location = New System.Drawing.Point(8, 94)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(543, 33)
        Me.Label95.TabIndex = 251
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown337
        '
        Me.NumericUpDown337.Location = New System.Drawing.Point(485, 68)
        Me.NumericUpDown337.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown337.Name = "NumericUpDown337"
        Me.NumericUpDown337.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown337.TabIndex = 247
        Me.NumericUpDown337.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown338
        '
        Me.NumericUpDown338.Location = New System.Drawing.Point(411, 68)
        Me.NumericUpDown338.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown338.Name = "NumericUpDown338"
        Me.NumericUpDown338.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown338.TabIndex = 246
        Me.NumericUpDown338.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown339
        '
        Me.NumericUpDown339.Location = New System.Drawing.Point(342, 68)
        Me.NumericUpDown339.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown339.Name = "NumericUpDown339"
        Me.NumericUpDown339.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown339.TabIndex = 245
        Me.NumericUpDown339.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown340
        '
        Me.NumericUpDown340.Location = New System.Drawing.Point(271, 67)
        Me.NumericUpDown340.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown340.Name = "NumericUpDown340"
        Me.NumericUpDown340.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown340.TabIndex = 244
        Me.NumericUpDown340.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown341
        '
        Me.NumericUpDown341.Location = New System.Drawing.Point(195, 68)
        Me.NumericUpDown341.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown341.Name = "NumericUpDown341"
        Me.NumericUpDown341.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown341.TabIndex = 243
        Me.NumericUpDown341.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown342
        '
        Me.NumericUpDown342.Location = New System.Drawing.Point(125, 68)
        Me.NumericUpDown342.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown342.Name = "NumericUpDown342"
        Me.NumericUpDown342.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown342.TabIndex = 241
        Me.NumericUpDown342.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown343
        '
        Me.NumericUpDown343.Location = New System.Drawing.Point(54, 67)
        Me.NumericUpDown343.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown343.Name = "NumericUpDown343"
        Me.NumericUpDown343.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown343.TabIndex = 240
        Me.NumericUpDown343.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Location = New System.Drawing.Point(19, 70)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox81.TabIndex = 239
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'Label96
        '
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.Location = New System.Drawing.Point(8, 62)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(543, 33)
        Me.Label96.TabIndex = 242
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown344
        '
        Me.NumericUpDown344.Location = New System.Drawing.Point(485, 36)
        Me.NumericUpDown344.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown344.Name = "NumericUpDown344"
        Me.NumericUpDown344.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown344.TabIndex = 238
        Me.NumericUpDown344.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown345
        '
        Me.NumericUpDown345.Location = New System.Drawing.Point(411, 36)
        Me.NumericUpDown345.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown345.Name = "NumericUpDown345"
        Me.NumericUpDown345.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown345.TabIndex = 237
        Me.NumericUpDown345.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown346
        '
        Me.NumericUpDown346.Location = New System.Drawing.Point(342, 36)
        Me.NumericUpDown346.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown346.Name = "NumericUpDown346"
        Me.NumericUpDown346.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown346.TabIndex = 236
        Me.NumericUpDown346.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.Location = New System.Drawing.Point(478, 11)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(73, 20)
        Me.Label97.TabIndex = 235
        Me.Label97.Text = "Relais 25-32"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.Location = New System.Drawing.Point(406, 11)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(73, 20)
        Me.Label98.TabIndex = 234
        Me.Label98.Text = "Relais 17-24"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.Location = New System.Drawing.Point(334, 11)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(73, 20)
        Me.Label99.TabIndex = 233
        Me.Label99.Text = "Relais 9-16"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown347
        '
        Me.NumericUpDown347.Location = New System.Drawing.Point(271, 35)
        Me.NumericUpDown347.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown347.Name = "NumericUpDown347"
        Me.NumericUpDown347.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown347.TabIndex = 232
        Me.NumericUpDown347.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label100
        '
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label100.Location = New System.Drawing.Point(262, 11)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(73, 20)
        Me.Label100.TabIndex = 231
        Me.Label100.Text = "Relais 1-8"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown348
        '
        Me.NumericUpDown348.Location = New System.Drawing.Point(195, 36)
        Me.NumericUpDown348.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown348.Name = "NumericUpDown348"
        Me.NumericUpDown348.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown348.TabIndex = 230
        Me.NumericUpDown348.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label101
        '
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.Location = New System.Drawing.Point(190, 11)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(73, 20)
        Me.Label101.TabIndex = 229
        Me.Label101.Text = "Seconds"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown349
        '
        Me.NumericUpDown349.Location = New System.Drawing.Point(125, 36)
        Me.NumericUpDown349.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown349.Name = "NumericUpDown349"
        Me.NumericUpDown349.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown349.TabIndex = 227
        Me.NumericUpDown349.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown350
        '
        Me.NumericUpDown350.Location = New System.Drawing.Point(54, 35)
        Me.NumericUpDown350.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown350.Name = "NumericUpDown350"
        Me.NumericUpDown350.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown350.TabIndex = 226
        Me.NumericUpDown350.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.Location = New System.Drawing.Point(118, 11)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(73, 20)
        Me.Label102.TabIndex = 225
        Me.Label102.Text = "Minutes"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.Location = New System.Drawing.Point(46, 11)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(73, 20)
        Me.Label103.TabIndex = 224
        Me.Label103.Text = "Hours"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Location = New System.Drawing.Point(19, 38)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox82.TabIndex = 223
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label104.Location = New System.Drawing.Point(8, 11)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(39, 20)
        Me.Label104.TabIndex = 222
        Me.Label104.Text = "Active"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label104.UseCompatibleTextRendering = True
        '
        'Label105
        '
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Location = New System.Drawing.Point(8, 30)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(543, 33)
        Me.Label105.TabIndex = 228
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
