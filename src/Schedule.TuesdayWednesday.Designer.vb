Partial Class Schedule
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'NumericUpDown98
        '
        Me.NumericUpDown98.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown98.Name = "NumericUpDown98"
        Me.NumericUpDown98.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown98.TabIndex = 285
        Me.NumericUpDown98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(19, 229)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox46.TabIndex = 284
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(8, 221)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(543, 33)
        Me.Label37.TabIndex = 287
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown99
        '
        Me.NumericUpDown99.Location = New System.Drawing.Point(485, 195)
        Me.NumericUpDown99.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown99.Name = "NumericUpDown99"
        Me.NumericUpDown99.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown99.TabIndex = 283
        Me.NumericUpDown99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown100
        '
        Me.NumericUpDown100.Location = New System.Drawing.Point(411, 195)
        Me.NumericUpDown100.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown100.Name = "NumericUpDown100"
        Me.NumericUpDown100.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown100.TabIndex = 282
        Me.NumericUpDown100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown101
        '
        Me.NumericUpDown101.Location = New System.Drawing.Point(342, 195)
        Me.NumericUpDown101.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown101.Name = "NumericUpDown101"
        Me.NumericUpDown101.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown101.TabIndex = 281
        Me.NumericUpDown101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown102
        '
        Me.NumericUpDown102.Location = New System.Drawing.Point(271, 194)
        Me.NumericUpDown102.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown102.Name = "NumericUpDown102"
        Me.NumericUpDown102.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown102.TabIndex = 280
        Me.NumericUpDown102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown103
        '
        Me.NumericUpDown103.Location = New System.Drawing.Point(195, 195)
        Me.NumericUpDown103.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown103.Name = "NumericUpDown103"
        Me.NumericUpDown103.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown103.TabIndex = 279
        Me.NumericUpDown103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown104
        '
        Me.NumericUpDown104.Location = New System.Drawing.Point(125, 195)
        Me.NumericUpDown104.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown104.Name = "NumericUpDown104"
        Me.NumericUpDown104.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown104.TabIndex = 277
        Me.NumericUpDown104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown105
        '
        Me.NumericUpDown105.Location = New System.Drawing.Point(54, 194)
        Me.NumericUpDown105.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown105.Name = "NumericUpDown105"
        Me.NumericUpDown105.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown105.TabIndex = 276
        Me.NumericUpDown105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(19, 197)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox47.TabIndex = 275
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(8, 189)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(543, 33)
        Me.Label38.TabIndex = 278
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown106
        '
        Me.NumericUpDown106.Location = New System.Drawing.Point(485, 163)
        Me.NumericUpDown106.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown106.Name = "NumericUpDown106"
        Me.NumericUpDown106.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown106.TabIndex = 274
        Me.NumericUpDown106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown107
        '
        Me.NumericUpDown107.Location = New System.Drawing.Point(411, 163)
        Me.NumericUpDown107.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown107.Name = "NumericUpDown107"
        Me.NumericUpDown107.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown107.TabIndex = 273
        Me.NumericUpDown107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown108
        '
        Me.NumericUpDown108.Location = New System.Drawing.Point(342, 163)
        Me.NumericUpDown108.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown108.Name = "NumericUpDown108"
        Me.NumericUpDown108.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown108.TabIndex = 272
        Me.NumericUpDown108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown109
        '
        Me.NumericUpDown109.Location = New System.Drawing.Point(271, 162)
        Me.NumericUpDown109.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown109.Name = "NumericUpDown109"
        Me.NumericUpDown109.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown109.TabIndex = 271
        Me.NumericUpDown109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown110
        '
        Me.NumericUpDown110.Location = New System.Drawing.Point(195, 163)
        Me.NumericUpDown110.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown110.Name = "NumericUpDown110"
        Me.NumericUpDown110.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown110.TabIndex = 270
        Me.NumericUpDown110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown111
        '
        Me.NumericUpDown111.Location = New System.Drawing.Point(125, 163)
        Me.NumericUpDown111.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown111.Name = "NumericUpDown111"
        Me.NumericUpDown111.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown111.TabIndex = 268
        Me.NumericUpDown111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown112
        '
        Me.NumericUpDown112.Location = New System.Drawing.Point(54, 162)
        Me.NumericUpDown112.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown112.Name = "NumericUpDown112"
        Me.NumericUpDown112.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown112.TabIndex = 267
        Me.NumericUpDown112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Location = New System.Drawing.Point(19, 165)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox48.TabIndex = 266
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(8, 157)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(543, 33)
        Me.Label39.TabIndex = 269
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown113
        '
        Me.NumericUpDown113.Location = New System.Drawing.Point(485, 132)
        Me.NumericUpDown113.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown113.Name = "NumericUpDown113"
        Me.NumericUpDown113.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown113.TabIndex = 265
        Me.NumericUpDown113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown114
        '
        Me.NumericUpDown114.Location = New System.Drawing.Point(411, 132)
        Me.NumericUpDown114.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown114.Name = "NumericUpDown114"
        Me.NumericUpDown114.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown114.TabIndex = 264
        Me.NumericUpDown114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown115
        '
        Me.NumericUpDown115.Location = New System.Drawing.Point(342, 132)
        Me.NumericUpDown115.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown115.Name = "NumericUpDown115"
        Me.NumericUpDown115.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown115.TabIndex = 263
        Me.NumericUpDown115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown116
        '
        Me.NumericUpDown116.Location = New System.Drawing.Point(271, 131)
        Me.NumericUpDown116.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown116.Name = "NumericUpDown116"
        Me.NumericUpDown116.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown116.TabIndex = 262
        Me.NumericUpDown116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown117
        '
        Me.NumericUpDown117.Location = New System.Drawing.Point(195, 132)
        Me.NumericUpDown117.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown117.Name = "NumericUpDown117"
        Me.NumericUpDown117.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown117.TabIndex = 261
        Me.NumericUpDown117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown118
        '
        Me.NumericUpDown118.Location = New System.Drawing.Point(125, 132)
        Me.NumericUpDown118.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown118.Name = "NumericUpDown118"
        Me.NumericUpDown118.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown118.TabIndex = 259
        Me.NumericUpDown118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown119
        '
        Me.NumericUpDown119.Location = New System.Drawing.Point(54, 131)
        Me.NumericUpDown119.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown119.Name = "NumericUpDown119"
        Me.NumericUpDown119.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown119.TabIndex = 258
        Me.NumericUpDown119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(19, 134)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox49.TabIndex = 257
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(8, 126)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(543, 33)
        Me.Label40.TabIndex = 260
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown120
        '
        Me.NumericUpDown120.Location = New System.Drawing.Point(485, 100)
        Me.NumericUpDown120.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown120.Name = "NumericUpDown120"
        Me.NumericUpDown120.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown120.TabIndex = 256
        Me.NumericUpDown120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown121
        '
        Me.NumericUpDown121.Location = New System.Drawing.Point(411, 100)
        Me.NumericUpDown121.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown121.Name = "NumericUpDown121"
        Me.NumericUpDown121.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown121.TabIndex = 255
        Me.NumericUpDown121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown122
        '
        Me.NumericUpDown122.Location = New System.Drawing.Point(342, 100)
        Me.NumericUpDown122.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown122.Name = "NumericUpDown122"
        Me.NumericUpDown122.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown122.TabIndex = 254
        Me.NumericUpDown122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown123
        '
        Me.NumericUpDown123.Location = New System.Drawing.Point(271, 99)
        Me.NumericUpDown123.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown123.Name = "NumericUpDown123"
        Me.NumericUpDown123.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown123.TabIndex = 253
        Me.NumericUpDown123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown124
        '
        Me.NumericUpDown124.Location = New System.Drawing.Point(195, 100)
        Me.NumericUpDown124.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown124.Name = "NumericUpDown124"
        Me.NumericUpDown124.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown124.TabIndex = 252
        Me.NumericUpDown124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown125
        '
        Me.NumericUpDown125.Location = New System.Drawing.Point(125, 100)
        Me.NumericUpDown125.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown125.Name = "NumericUpDown125"
        Me.NumericUpDown125.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown125.TabIndex = 250
        Me.NumericUpDown125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown126
        '
        Me.NumericUpDown126.Location = New System.Drawing.Point(54, 99)
        Me.NumericUpDown126.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown126.Name = "NumericUpDown126"
        Me.NumericUpDown126.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown126.TabIndex = 249
        Me.NumericUpDown126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(19, 102)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox50.TabIndex = 248
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(8, 94)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(543, 33)
        Me.Label41.TabIndex = 251
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown127
        '
        Me.NumericUpDown127.Location = New System.Drawing.Point(485, 68)
        Me.NumericUpDown127.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown127.Name = "NumericUpDown127"
        Me.NumericUpDown127.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown127.TabIndex = 247
        Me.NumericUpDown127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown128
        '
        Me.NumericUpDown128.Location = New System.Drawing.Point(411, 68)
        Me.NumericUpDown128.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown128.Name = "NumericUpDown128"
        Me.NumericUpDown128.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown128.TabIndex = 246
        Me.NumericUpDown128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown129
        '
        Me.NumericUpDown129.Location = New System.Drawing.Point(342, 68)
        Me.NumericUpDown129.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown129.Name = "NumericUpDown129"
        Me.NumericUpDown129.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown129.TabIndex = 245
        Me.NumericUpDown129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown130
        '
        Me.NumericUpDown130.Location = New System.Drawing.Point(271, 67)
        Me.NumericUpDown130.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown130.Name = "NumericUpDown130"
        Me.NumericUpDown130.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown130.TabIndex = 244
        Me.NumericUpDown130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown131
        '
        Me.NumericUpDown131.Location = New System.Drawing.Point(195, 68)
        Me.NumericUpDown131.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown131.Name = "NumericUpDown131"
        Me.NumericUpDown131.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown131.TabIndex = 243
        Me.NumericUpDown131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown132
        '
        Me.NumericUpDown132.Location = New System.Drawing.Point(125, 68)
        Me.NumericUpDown132.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown132.Name = "NumericUpDown132"
        Me.NumericUpDown132.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown132.TabIndex = 241
        Me.NumericUpDown132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown133
        '
        Me.NumericUpDown133.Location = New System.Drawing.Point(54, 67)
        Me.NumericUpDown133.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown133.Name = "NumericUpDown133"
        Me.NumericUpDown133.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown133.TabIndex = 240
        Me.NumericUpDown133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(19, 70)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox51.TabIndex = 239
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(8, 62)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(543, 33)
        Me.Label42.TabIndex = 242
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown134
        '
        Me.NumericUpDown134.Location = New System.Drawing.Point(485, 36)
        Me.NumericUpDown134.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown134.Name = "NumericUpDown134"
        Me.NumericUpDown134.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown134.TabIndex = 238
        Me.NumericUpDown134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown135
        '
        Me.NumericUpDown135.Location = New System.Drawing.Point(411, 36)
        Me.NumericUpDown135.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown135.Name = "NumericUpDown135"
        Me.NumericUpDown135.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown135.TabIndex = 237
        Me.NumericUpDown135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown136
        '
        Me.NumericUpDown136.Location = New System.Drawing.Point(342, 36)
        Me.NumericUpDown136.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown136.Name = "NumericUpDown136"
        Me.NumericUpDown136.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown136.TabIndex = 236
        Me.NumericUpDown136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(478, 11)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(73, 20)
        Me.Label43.TabIndex = 235
        Me.Label43.Text = "Relais 25-32"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(406, 11)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(73, 20)
        Me.Label44.TabIndex = 234
        Me.Label44.Text = "Relais 17-24"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(334, 11)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(73, 20)
        Me.Label45.TabIndex = 233
        Me.Label45.Text = "Relais 9-16"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown137
        '
        Me.NumericUpDown137.Location = New System.Drawing.Point(271, 35)
        Me.NumericUpDown137.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown137.Name = "NumericUpDown137"
        Me.NumericUpDown137.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown137.TabIndex = 232
        Me.NumericUpDown137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(262, 11)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(73, 20)
        Me.Label46.TabIndex = 231
        Me.Label46.Text = "Relais 1-8"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown138
        '
        Me.NumericUpDown138.Location = New System.Drawing.Point(195, 36)
        Me.NumericUpDown138.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown138.Name = "NumericUpDown138"
        Me.NumericUpDown138.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown138.TabIndex = 230
        Me.NumericUpDown138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Location = New System.Drawing.Point(190, 11)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(73, 20)
        Me.Label47.TabIndex = 229
        Me.Label47.Text = "Seconds"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown139
        '
        Me.NumericUpDown139.Location = New System.Drawing.Point(125, 36)
        Me.NumericUpDown139.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown139.Name = "NumericUpDown139"
        Me.NumericUpDown139.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown139.TabIndex = 227
        Me.NumericUpDown139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown140
        '
        Me.NumericUpDown140.Location = New System.Drawing.Point(54, 35)
        Me.NumericUpDown140.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown140.Name = "NumericUpDown140"
        Me.NumericUpDown140.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown140.TabIndex = 226
        Me.NumericUpDown140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Location = New System.Drawing.Point(118, 11)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(73, 20)
        Me.Label48.TabIndex = 225
        Me.Label48.Text = "Minutes"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Location = New System.Drawing.Point(46, 11)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(73, 20)
        Me.Label49.TabIndex = 224
        Me.Label49.Text = "Hours"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(19, 38)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox52.TabIndex = 223
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Location = New System.Drawing.Point(8, 11)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(39, 20)
        Me.Label50.TabIndex = 222
        Me.Label50.Text = "Active"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label50.UseCompatibleTextRendering = True
        '
        'Label51
        '
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Location = New System.Drawing.Point(8, 30)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(543, 33)
        Me.Label51.TabIndex = 228
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.NumericUpDown141)
        Me.TabPage3.Controls.Add(Me.NumericUpDown142)
        Me.TabPage3.Controls.Add(Me.NumericUpDown143)
        Me.TabPage3.Controls.Add(Me.NumericUpDown144)
        Me.TabPage3.Controls.Add(Me.NumericUpDown145)
        Me.TabPage3.Controls.Add(Me.NumericUpDown146)
        Me.TabPage3.Controls.Add(Me.NumericUpDown147)
        Me.TabPage3.Controls.Add(Me.CheckBox53)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.NumericUpDown148)
        Me.TabPage3.Controls.Add(Me.NumericUpDown149)
        Me.TabPage3.Controls.Add(Me.NumericUpDown150)
        Me.TabPage3.Controls.Add(Me.NumericUpDown151)
        Me.TabPage3.Controls.Add(Me.NumericUpDown152)
        Me.TabPage3.Controls.Add(Me.NumericUpDown153)
        Me.TabPage3.Controls.Add(Me.NumericUpDown154)
        Me.TabPage3.Controls.Add(Me.CheckBox54)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.NumericUpDown155)
        Me.TabPage3.Controls.Add(Me.NumericUpDown156)
        Me.TabPage3.Controls.Add(Me.NumericUpDown157)
        Me.TabPage3.Controls.Add(Me.NumericUpDown158)
        Me.TabPage3.Controls.Add(Me.NumericUpDown159)
        Me.TabPage3.Controls.Add(Me.NumericUpDown160)
        Me.TabPage3.Controls.Add(Me.NumericUpDown161)
        Me.TabPage3.Controls.Add(Me.CheckBox55)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.NumericUpDown162)
        Me.TabPage3.Controls.Add(Me.NumericUpDown163)
        Me.TabPage3.Controls.Add(Me.NumericUpDown164)
        Me.TabPage3.Controls.Add(Me.NumericUpDown165)
        Me.TabPage3.Controls.Add(Me.NumericUpDown166)
        Me.TabPage3.Controls.Add(Me.NumericUpDown167)
        Me.TabPage3.Controls.Add(Me.NumericUpDown168)
        Me.TabPage3.Controls.Add(Me.CheckBox56)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.NumericUpDown169)
        Me.TabPage3.Controls.Add(Me.NumericUpDown170)
        Me.TabPage3.Controls.Add(Me.NumericUpDown171)
        Me.TabPage3.Controls.Add(Me.NumericUpDown172)
        Me.TabPage3.Controls.Add(Me.NumericUpDown173)
        Me.TabPage3.Controls.Add(Me.NumericUpDown174)
        Me.TabPage3.Controls.Add(Me.NumericUpDown175)
        Me.TabPage3.Controls.Add(Me.CheckBox57)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.NumericUpDown176)
        Me.TabPage3.Controls.Add(Me.NumericUpDown177)
        Me.TabPage3.Controls.Add(Me.NumericUpDown178)
        Me.TabPage3.Controls.Add(Me.NumericUpDown179)
        Me.TabPage3.Controls.Add(Me.NumericUpDown180)
        Me.TabPage3.Controls.Add(Me.NumericUpDown181)
        Me.TabPage3.Controls.Add(Me.NumericUpDown182)
        Me.TabPage3.Controls.Add(Me.CheckBox58)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.NumericUpDown183)
        Me.TabPage3.Controls.Add(Me.NumericUpDown184)
        Me.TabPage3.Controls.Add(Me.NumericUpDown185)
        Me.TabPage3.Controls.Add(Me.NumericUpDown186)
        Me.TabPage3.Controls.Add(Me.NumericUpDown187)
        Me.TabPage3.Controls.Add(Me.NumericUpDown188)
        Me.TabPage3.Controls.Add(Me.NumericUpDown189)
        Me.TabPage3.Controls.Add(Me.CheckBox59)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.NumericUpDown190)
        Me.TabPage3.Controls.Add(Me.NumericUpDown191)
        Me.TabPage3.Controls.Add(Me.NumericUpDown192)
        Me.TabPage3.Controls.Add(Me.NumericUpDown193)
        Me.TabPage3.Controls.Add(Me.NumericUpDown194)
        Me.TabPage3.Controls.Add(Me.NumericUpDown195)
        Me.TabPage3.Controls.Add(Me.NumericUpDown196)
        Me.TabPage3.Controls.Add(Me.CheckBox60)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.NumericUpDown197)
        Me.TabPage3.Controls.Add(Me.NumericUpDown198)
        Me.TabPage3.Controls.Add(Me.NumericUpDown199)
        Me.TabPage3.Controls.Add(Me.NumericUpDown200)
        Me.TabPage3.Controls.Add(Me.NumericUpDown201)
        Me.TabPage3.Controls.Add(Me.NumericUpDown202)
        Me.TabPage3.Controls.Add(Me.NumericUpDown203)
        Me.TabPage3.Controls.Add(Me.CheckBox61)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.NumericUpDown204)
        Me.TabPage3.Controls.Add(Me.NumericUpDown205)
        Me.TabPage3.Controls.Add(Me.NumericUpDown206)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.NumericUpDown207)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.NumericUpDown208)
        Me.TabPage3.Controls.Add(Me.Label65)
        Me.TabPage3.Controls.Add(Me.NumericUpDown209)
        Me.TabPage3.Controls.Add(Me.NumericUpDown210)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Controls.Add(Me.CheckBox62)
        Me.TabPage3.Controls.Add(Me.Label68)
        Me.TabPage3.Controls.Add(Me.Label69)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(559, 357)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Wednesday"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'NumericUpDown141
        '
        Me.NumericUpDown141.Location = New System.Drawing.Point(485, 322)
        Me.NumericUpDown141.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown141.Name = "NumericUpDown141"
        Me.NumericUpDown141.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown141.TabIndex = 319
        Me.NumericUpDown141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown142
        '
        Me.NumericUpDown142.Location = New System.Drawing.Point(411, 322)
        Me.NumericUpDown142.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown142.Name = "NumericUpDown142"
        Me.NumericUpDown142.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown142.TabIndex = 318
        Me.NumericUpDown142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown143
        '
        Me.NumericUpDown143.Location = New System.Drawing.Point(342, 322)
        Me.NumericUpDown143.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown143.Name = "NumericUpDown143"
        Me.NumericUpDown143.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown143.TabIndex = 317
        Me.NumericUpDown143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown144
        '
        Me.NumericUpDown144.Location = New System.Drawing.Point(271, 321)
        Me.NumericUpDown144.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown144.Name = "NumericUpDown144"
        Me.NumericUpDown144.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown144.TabIndex = 316
        Me.NumericUpDown144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown145
        '
        Me.NumericUpDown145.Location = New System.Drawing.Point(195, 322)
        Me.NumericUpDown145.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown145.Name = "NumericUpDown145"
        Me.NumericUpDown145.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown145.TabIndex = 315
        Me.NumericUpDown145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown146
        '
        Me.NumericUpDown146.Location = New System.Drawing.Point(125, 322)
        Me.NumericUpDown146.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown146.Name = "NumericUpDown146"
        Me.NumericUpDown146.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown146.TabIndex = 313
        Me.NumericUpDown146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown147
        '
        Me.NumericUpDown147.Location = New System.Drawing.Point(54, 321)
        Me.NumericUpDown147.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown147.Name = "NumericUpDown147"
        Me.NumericUpDown147.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown147.TabIndex = 312
        Me.NumericUpDown147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(19, 324)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox53.TabIndex = 311
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Location = New System.Drawing.Point(8, 316)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(543, 33)
        Me.Label52.TabIndex = 314
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown148
        '
        Me.NumericUpDown148.Location = New System.Drawing.Point(485, 290)
        Me.NumericUpDown148.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown148.Name = "NumericUpDown148"
        Me.NumericUpDown148.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown148.TabIndex = 310
        Me.NumericUpDown148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown149
        '
        Me.NumericUpDown149.Location = New System.Drawing.Point(411, 290)
        Me.NumericUpDown149.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown149.Name = "NumericUpDown149"
        Me.NumericUpDown149.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown149.TabIndex = 309
        Me.NumericUpDown149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown150
        '
        Me.NumericUpDown150.Location = New System.Drawing.Point(342, 290)
        Me.NumericUpDown150.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown150.Name = "NumericUpDown150"
        Me.NumericUpDown150.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown150.TabIndex = 308
        Me.NumericUpDown150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown151
        '
        Me.NumericUpDown151.Location = New System.Drawing.Point(271, 289)
        Me.NumericUpDown151.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown151.Name = "NumericUpDown151"
        Me.NumericUpDown151.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown151.TabIndex = 307
        Me.NumericUpDown151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown152
        '
        Me.NumericUpDown152.Location = New System.Drawing.Point(195, 290)
        Me.NumericUpDown152.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown152.Name = "NumericUpDown152"
        Me.NumericUpDown152.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown152.TabIndex = 306
        Me.NumericUpDown152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown153
        '
        Me.NumericUpDown153.Location = New System.Drawing.Point(125, 290)
        Me.NumericUpDown153.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown153.Name = "NumericUpDown153"
        Me.NumericUpDown153.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown153.TabIndex = 304
        Me.NumericUpDown153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown154
        '
        Me.NumericUpDown154.Location = New System.Drawing.Point(54, 289)
        Me.NumericUpDown154.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown154.Name = "NumericUpDown154"
        Me.NumericUpDown154.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown154.TabIndex = 303
        Me.NumericUpDown154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Location = New System.Drawing.Point(19, 292)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox54.TabIndex = 302
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Location = New System.Drawing.Point(8, 284)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(543, 33)
        Me.Label53.TabIndex = 305
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown155
        '
        Me.NumericUpDown155.Location = New System.Drawing.Point(485, 259)
        Me.NumericUpDown155.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown155.Name = "NumericUpDown155"
        Me.NumericUpDown155.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown155.TabIndex = 301
        Me.NumericUpDown155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown156
        '
        Me.NumericUpDown156.Location = New System.Drawing.Point(411, 259)
        Me.NumericUpDown156.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown156.Name = "NumericUpDown156"
        Me.NumericUpDown156.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown156.TabIndex = 300
        Me.NumericUpDown156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown157
        '
        Me.NumericUpDown157.Location = New System.Drawing.Point(342, 259)
        Me.NumericUpDown157.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown157.Name = "NumericUpDown157"
        Me.NumericUpDown157.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown157.TabIndex = 299
        Me.NumericUpDown157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown158
        '
        Me.NumericUpDown158.Location = New System.Drawing.Point(271, 258)
        Me.NumericUpDown158.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown158.Name = "NumericUpDown158"
        Me.NumericUpDown158.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown158.TabIndex = 298
        Me.NumericUpDown158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown159
        '
        Me.NumericUpDown159.Location = New System.Drawing.Point(195, 259)
    End Sub

End Class
