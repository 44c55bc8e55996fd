Partial Public Class Schedule
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        Me.NumericUpDown219.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown220
        '
        Me.NumericUpDown220.Location = New Point(342, 290)
        Me.NumericUpDown220.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown220.Name = "NumericUpDown220"
        Me.NumericUpDown220.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown220.TabIndex = 308
        Me.NumericUpDown220.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown221
        '
        Me.NumericUpDown221.Location = New Point(271, 289)
        Me.NumericUpDown221.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown221.Name = "NumericUpDown221"
        Me.NumericUpDown221.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown221.TabIndex = 307
        Me.NumericUpDown221.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown222
        '
        Me.NumericUpDown222.Location = New Point(195, 290)
        Me.NumericUpDown222.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown222.Name = "NumericUpDown222"
        Me.NumericUpDown222.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown222.TabIndex = 306
        Me.NumericUpDown222.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown223
        '
        Me.NumericUpDown223.Location = New Point(125, 290)
        Me.NumericUpDown223.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown223.Name = "NumericUpDown223"
        Me.NumericUpDown223.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown223.TabIndex = 304
        Me.NumericUpDown223.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown224
        '
        Me.NumericUpDown224.Location = New Point(54, 289)
        Me.NumericUpDown224.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown224.Name = "NumericUpDown224"
        Me.NumericUpDown224.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown224.TabIndex = 303
        Me.NumericUpDown224.TextAlign = HorizontalAlignment.Center
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Location = New Point(19, 292)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox64.TabIndex = 302
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.BorderStyle = BorderStyle.FixedSingle
        Me.Label71.Location = New Point(8, 284)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(543, 33)
        Me.Label71.TabIndex = 305
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown225
        '
        Me.NumericUpDown225.Location = New Point(485, 259)
        Me.NumericUpDown225.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown225.Name = "NumericUpDown225"
        Me.NumericUpDown225.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown225.TabIndex = 301
        Me.NumericUpDown225.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown226
        '
        Me.NumericUpDown226.Location = New Point(411, 259)
        Me.NumericUpDown226.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown226.Name = "NumericUpDown226"
        Me.NumericUpDown226.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown226.TabIndex = 300
        Me.NumericUpDown226.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown227
        '
        Me.NumericUpDown227.Location = New Point(342, 259)
        Me.NumericUpDown227.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown227.Name = "NumericUpDown227"
        Me.NumericUpDown227.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown227.TabIndex = 299
        Me.NumericUpDown227.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown228
        '
        Me.NumericUpDown228.Location = New Point(271, 258)
        Me.NumericUpDown228.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown228.Name = "NumericUpDown228"
        Me.NumericUpDown228.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown228.TabIndex = 298
        Me.NumericUpDown228.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown229
        '
        Me.NumericUpDown229.Location = New Point(195, 259)
        Me.NumericUpDown229.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown229.Name = "NumericUpDown229"
        Me.NumericUpDown229.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown229.TabIndex = 297
        Me.NumericUpDown229.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown230
        '
        Me.NumericUpDown230.Location = New Point(125, 259)
        Me.NumericUpDown230.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown230.Name = "NumericUpDown230"
        Me.NumericUpDown230.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown230.TabIndex = 295
        Me.NumericUpDown230.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown231
        '
        Me.NumericUpDown231.Location = New Point(54, 258)
        Me.NumericUpDown231.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown231.Name = "NumericUpDown231"
        Me.NumericUpDown231.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown231.TabIndex = 294
        Me.NumericUpDown231.TextAlign = HorizontalAlignment.Center
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Location = New Point(19, 261)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox65.TabIndex = 293
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.BorderStyle = BorderStyle.FixedSingle
        Me.Label72.Location = New Point(8, 253)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(543, 33)
        Me.Label72.TabIndex = 296
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown232
        '
        Me.NumericUpDown232.Location = New Point(485, 227)
        Me.NumericUpDown232.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown232.Name = "NumericUpDown232"
        Me.NumericUpDown232.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown232.TabIndex = 292
        Me.NumericUpDown232.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown233
        '
        Me.NumericUpDown233.Location = New Point(411, 227)
        Me.NumericUpDown233.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown233.Name = "NumericUpDown233"
        Me.NumericUpDown233.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown233.TabIndex = 291
        Me.NumericUpDown233.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown234
        '
        Me.NumericUpDown234.Location = New Point(342, 227)
        Me.NumericUpDown234.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown234.Name = "NumericUpDown234"
        Me.NumericUpDown234.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown234.TabIndex = 290
        Me.NumericUpDown234.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown235
        '
        Me.NumericUpDown235.Location = New Point(271, 226)
        Me.NumericUpDown235.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown235.Name = "NumericUpDown235"
        Me.NumericUpDown235.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown235.TabIndex = 289
        Me.NumericUpDown235.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown236
        '
        Me.NumericUpDown236.Location = New Point(195, 227)
        Me.NumericUpDown236.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown236.Name = "NumericUpDown236"
        Me.NumericUpDown236.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown236.TabIndex = 288
        Me.NumericUpDown236.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown237
        '
        Me.NumericUpDown237.Location = New Point(125, 227)
        Me.NumericUpDown237.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown237.Name = "NumericUpDown237"
        Me.NumericUpDown237.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown237.TabIndex = 286
        Me.NumericUpDown237.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown238
        '
        Me.NumericUpDown238.Location = New Point(54, 226)
        Me.NumericUpDown238.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown238.Name = "NumericUpDown238"
        Me.NumericUpDown238.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown238.TabIndex = 285
        Me.NumericUpDown238.TextAlign = HorizontalAlignment.Center
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Location = New Point(19, 229)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox66.TabIndex = 284
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.BorderStyle = BorderStyle.FixedSingle
        Me.Label73.Location = New Point(8, 221)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(543, 33)
        Me.Label73.TabIndex = 287
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown239
        '
        Me.NumericUpDown239.Location = New Point(485, 195)
        Me.NumericUpDown239.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown239.Name = "NumericUpDown239"
        Me.NumericUpDown239.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown239.TabIndex = 283
        Me.NumericUpDown239.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown240
        '
        Me.NumericUpDown240.Location = New Point(411, 195)
        Me.NumericUpDown240.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown240.Name = "NumericUpDown240"
        Me.NumericUpDown240.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown240.TabIndex = 282
        Me.NumericUpDown240.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown241
        '
        Me.NumericUpDown241.Location = New Point(342, 195)
        Me.NumericUpDown241.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown241.Name = "NumericUpDown241"
        Me.NumericUpDown241.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown241.TabIndex = 281
        Me.NumericUpDown241.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown242
        '
        Me.NumericUpDown242.Location = New Point(271, 194)
        Me.NumericUpDown242.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown242.Name = "NumericUpDown242"
        Me.NumericUpDown242.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown242.TabIndex = 280
        Me.NumericUpDown242.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown243
        '
        Me.NumericUpDown243.Location = New Point(195, 195)
        Me.NumericUpDown243.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown243.Name = "NumericUpDown243"
        Me.NumericUpDown243.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown243.TabIndex = 279
        Me.NumericUpDown243.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown244
        '
        Me.NumericUpDown244.Location = New Point(125, 195)
        Me.NumericUpDown244.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown244.Name = "NumericUpDown244"
        Me.NumericUpDown244.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown244.TabIndex = 277
        Me.NumericUpDown244.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown245
        '
        Me.NumericUpDown245.Location = New Point(54, 194)
        Me.NumericUpDown245.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown245.Name = "NumericUpDown245"
        Me.NumericUpDown245.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown245.TabIndex = 276
        Me.NumericUpDown245.TextAlign = HorizontalAlignment.Center
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Location = New Point(19, 197)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox67.TabIndex = 275
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.BorderStyle = BorderStyle.FixedSingle
        Me.Label74.Location = New Point(8, 189)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(543, 33)
        Me.Label74.TabIndex = 278
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown246
        '
        Me.NumericUpDown246.Location = New Point(485, 163)
        Me.NumericUpDown246.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown246.Name = "NumericUpDown246"
        Me.NumericUpDown246.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown246.TabIndex = 274
        Me.NumericUpDown246.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown247
        '
        Me.NumericUpDown247.Location = New Point(411, 163)
        Me.NumericUpDown247.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown247.Name = "NumericUpDown247"
        Me.NumericUpDown247.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown247.TabIndex = 273
        Me.NumericUpDown247.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown248
        '
        Me.NumericUpDown248.Location = New Point(342, 163)
        Me.NumericUpDown248.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown248.Name = "NumericUpDown248"
        Me.NumericUpDown248.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown248.TabIndex = 272
        Me.NumericUpDown248.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown249
        '
        Me.NumericUpDown249.Location = New Point(271, 162)
        Me.NumericUpDown249.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown249.Name = "NumericUpDown249"
        Me.NumericUpDown249.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown249.TabIndex = 271
        Me.NumericUpDown249.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown250
        '
        Me.NumericUpDown250.Location = New Point(195, 163)
        Me.NumericUpDown250.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown250.Name = "NumericUpDown250"
        Me.NumericUpDown250.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown250.TabIndex = 270
        Me.NumericUpDown250.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown251
        '
        Me.NumericUpDown251.Location = New Point(125, 163)
        Me.NumericUpDown251.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown251.Name = "NumericUpDown251"
        Me.NumericUpDown251.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown251.TabIndex = 268
        Me.NumericUpDown251.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown252
        '
        Me.NumericUpDown252.Location = New Point(54, 162)
        Me.NumericUpDown252.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown252.Name = "NumericUpDown252"
        Me.NumericUpDown252.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown252.TabIndex = 267
        Me.NumericUpDown252.TextAlign = HorizontalAlignment.Center
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Location = New Point(19, 165)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox68.TabIndex = 266
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.BorderStyle = BorderStyle.FixedSingle
        Me.Label75.Location = New Point(8, 157)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(543, 33)
        Me.Label75.TabIndex = 269
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown253
        '
        Me.NumericUpDown253.Location = New Point(485, 132)
        Me.NumericUpDown253.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown253.Name = "NumericUpDown253"
        Me.NumericUpDown253.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown253.TabIndex = 265
        Me.NumericUpDown253.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown254
        '
        Me.NumericUpDown254.Location = New Point(411, 132)
        Me.NumericUpDown254.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown254.Name = "NumericUpDown254"
        Me.NumericUpDown254.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown254.TabIndex = 264
        Me.NumericUpDown254.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown255
        '
        Me.NumericUpDown255.Location = New Point(342, 132)
        Me.NumericUpDown255.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown255.Name = "NumericUpDown255"
        Me.NumericUpDown255.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown255.TabIndex = 263
        Me.NumericUpDown255.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown256
        '
        Me.NumericUpDown256.Location = New Point(271, 131)
        Me.NumericUpDown256.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown256.Name = "NumericUpDown256"
        Me.NumericUpDown256.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown256.TabIndex = 262
        Me.NumericUpDown256.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown257
        '
        Me.NumericUpDown257.Location = New Point(195, 132)
        Me.NumericUpDown257.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown257.Name = "NumericUpDown257"
        Me.NumericUpDown257.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown257.TabIndex = 261
        Me.NumericUpDown257.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown258
        '
        Me.NumericUpDown258.Location = New Point(125, 132)
        Me.NumericUpDown258.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown258.Name = "NumericUpDown258"
        Me.NumericUpDown258.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown258.TabIndex = 259
        Me.NumericUpDown258.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown259
        '
        Me.NumericUpDown259.Location = New Point(54, 131)
        Me.NumericUpDown259.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown259.Name = "NumericUpDown259"
        Me.NumericUpDown259.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown259.TabIndex = 258
        Me.NumericUpDown259.TextAlign = HorizontalAlignment.Center
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New Point(19, 134)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox69.TabIndex = 257
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.BorderStyle = BorderStyle.FixedSingle
        Me.Label76.Location = New Point(8, 126)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(543, 33)
        Me.Label76.TabIndex = 260
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown260
        '
        Me.NumericUpDown260.Location = New Point(485, 100)
        Me.NumericUpDown260.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown260.Name = "NumericUpDown260"
        Me.NumericUpDown260.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown260.TabIndex = 256
        Me.NumericUpDown260.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown261
        '
        Me.NumericUpDown261.Location = New Point(411, 100)
        Me.NumericUpDown261.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown261.Name = "NumericUpDown261"
        Me.NumericUpDown261.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown261.TabIndex = 255
        Me.NumericUpDown261.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown262
        '
        Me.NumericUpDown262.Location = New Point(342, 100)
        Me.NumericUpDown262.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown262.Name = "NumericUpDown262"
        Me.NumericUpDown262.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown262.TabIndex = 254
        Me.NumericUpDown262.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown263
        '
        Me.NumericUpDown263.Location = New Point(271, 99)
        Me.NumericUpDown263.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown263.Name = "NumericUpDown263"
        Me.NumericUpDown263.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown263.TabIndex = 253
        Me.NumericUpDown263.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown264
        '
        Me.NumericUpDown264.Location = New Point(195, 100)
        Me.NumericUpDown264.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown264.Name = "NumericUpDown264"
        Me.NumericUpDown264.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown264.TabIndex = 252
        Me.NumericUpDown264.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown265
        '
        Me.NumericUpDown265.Location = New Point(125, 100)
        Me.NumericUpDown265.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown265.Name = "NumericUpDown265"
        Me.NumericUpDown265.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown265.TabIndex = 250
        Me.NumericUpDown265.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown266
        '
        Me.NumericUpDown266.Location = New Point(54, 99)
        Me.NumericUpDown266.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown266.Name = "NumericUpDown266"
        Me.NumericUpDown266.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown266.TabIndex = 249
        Me.NumericUpDown266.TextAlign = HorizontalAlignment.Center
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Location = New Point(19, 102)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox70.TabIndex = 248
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.BorderStyle = BorderStyle.FixedSingle
        Me.Label77.Location = New Point(8, 94)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(543, 33)
        Me.Label77.TabIndex = 251
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown267
        '
        Me.NumericUpDown267.Location = New Point(485, 68)
        Me.NumericUpDown267.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown267.Name = "NumericUpDown267"
        Me.NumericUpDown267.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown267.TabIndex = 247
        Me.NumericUpDown267.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown268
        '
        Me.NumericUpDown268.Location = New Point(411, 68)
        Me.NumericUpDown268.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown268.Name = "NumericUpDown268"
        Me.NumericUpDown268.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown268.TabIndex = 246
        Me.NumericUpDown268.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown269
        '
        Me.NumericUpDown269.Location = New Point(342, 68)
        Me.NumericUpDown269.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown269.Name = "NumericUpDown269"
        Me.NumericUpDown269.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown269.TabIndex = 245
        Me.NumericUpDown269.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown270
        '
        Me.NumericUpDown270.Location = New Point(271, 67)
        Me.NumericUpDown270.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown270.Name = "NumericUpDown270"
        Me.NumericUpDown270.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown270.TabIndex = 244
        Me.NumericUpDown270.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown271
        '
        Me.NumericUpDown271.Location = New Point(195, 68)
        Me.NumericUpDown271.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown271.Name = "NumericUpDown271"
        Me.NumericUpDown271.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown271.TabIndex = 243
        Me.NumericUpDown271.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown272
        '
        Me.NumericUpDown272.Location = New Point(125, 68)
        Me.NumericUpDown272.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown272.Name = "NumericUpDown272"
        Me.NumericUpDown272.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown272.TabIndex = 241
        Me.NumericUpDown272.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown273
        '
        Me.NumericUpDown273.Location = New Point(54, 67)
        Me.NumericUpDown273.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown273.Name = "NumericUpDown273"
        Me.NumericUpDown273.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown273.TabIndex = 240
        Me.NumericUpDown273.TextAlign = HorizontalAlignment.Center
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Location = New Point(19, 70)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox71.TabIndex = 239
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.BorderStyle = BorderStyle.FixedSingle
        Me.Label78.Location = New Point(8, 62)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(543, 33)
        Me.Label78.TabIndex = 242
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown274
        '
        Me.NumericUpDown274.Location = New Point(485, 36)
        Me.NumericUpDown274.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown274.Name = "NumericUpDown274"
        Me.NumericUpDown274.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown274.TabIndex = 238
        Me.NumericUpDown274.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown275
        '
        Me.NumericUpDown275.Location = New Point(411, 36)
        Me.NumericUpDown275.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown275.Name = "NumericUpDown275"
        Me.NumericUpDown275.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown275.TabIndex = 237
        Me.NumericUpDown275.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown276
        '
        Me.NumericUpDown276.Location = New Point(342, 36)
        Me.NumericUpDown276.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown276.Name = "NumericUpDown276"
        Me.NumericUpDown276.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown276.TabIndex = 236
        Me.NumericUpDown276.TextAlign = HorizontalAlignment.Center
        '
        'Label79
        '
        Me.Label79.BorderStyle = BorderStyle.FixedSingle
        Me.Label79.Location = New Point(478, 11)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(73, 20)
        Me.Label79.TabIndex = 235
        Me.Label79.Text = "Relais 25-32"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.BorderStyle = BorderStyle.FixedSingle
        Me.Label80.Location = New Point(406, 11)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(73, 20)
        Me.Label80.TabIndex = 234
        Me.Label80.Text = "Relais 17-24"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BorderStyle = BorderStyle.FixedSingle
        Me.Label81.Location = New Point(334, 11)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(73, 20)
        Me.Label81.TabIndex = 233
        Me.Label81.Text = "Relais 9-16"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown277
        '
        Me.NumericUpDown277.Location = New Point(271, 35)
        Me.NumericUpDown277.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown277.Name = "NumericUpDown277"
        Me.NumericUpDown277.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown277.TabIndex = 232
        Me.NumericUpDown277.TextAlign = HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.BorderStyle = BorderStyle.FixedSingle
        Me.Label82.Location = New Point(262, 11)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(73, 20)
        Me.Label82.TabIndex = 231
        Me.Label82.Text = "Relais 1-8"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown278
        '
        Me.NumericUpDown278.Location = New Point(195, 36)
        Me.NumericUpDown278.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown278.Name = "NumericUpDown278"
        Me.NumericUpDown278.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown278.TabIndex = 230
        Me.NumericUpDown278.TextAlign = HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.BorderStyle = BorderStyle.FixedSingle
        Me.Label83.Location = New Point(190, 11)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(73, 20)
        Me.Label83.TabIndex = 229
        Me.Label83.Text = "Seconds"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown279
        '
        Me.NumericUpDown279.Location = New Point(125, 36)
        Me.NumericUpDown279.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown279.Name = "NumericUpDown279"
        Me.NumericUpDown279.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown279.TabIndex = 227
        Me.NumericUpDown279.TextAlign = HorizontalAlignment.Center
        '
        'NumericUpDown280
        '
        Me.NumericUpDown280.Location = New Point(54, 35)
        Me.NumericUpDown280.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown280.Name = "NumericUpDown280"
        Me.NumericUpDown280.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown280.TabIndex = 226
        Me.NumericUpDown280.TextAlign = HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.BorderStyle = BorderStyle.FixedSingle
        Me.Label84.Location = New Point(118, 11)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(73, 20)
        Me.Label84.TabIndex = 225
        Me.Label84.Text = "Minutes"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.BorderStyle = BorderStyle.FixedSingle
        Me.Label85.Location = New Point(46, 11)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(73, 20)
        Me.Label85.TabIndex = 224
        Me.Label85.Text = "Hours"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New Point(19, 38)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox72.TabIndex = 223
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.BorderStyle = BorderStyle.FixedSingle
        Me.Label86.Location = New Point(8, 11)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(39, 20)
        Me.Label86.TabIndex = 222
        Me.Label86.Text = "Active"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label86.UseCompatibleTextRendering = True
        '
        'Label87
        '
        Me.Label87.BorderStyle = BorderStyle.FixedSingle
        Me.Label87.Location = New Point(8, 30)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(543, 33)
        Me.Label87.TabIndex = 228
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.NumericUpDown281)
        Me.TabPage5.Controls.Add(Me.NumericUpDown282)
        Me.TabPage5.Controls.Add(Me.NumericUpDown283)
        Me.TabPage5.Controls.Add(Me.NumericUpDown284)
        Me.TabPage5.Controls.Add(Me.NumericUpDown285)
        Me.TabPage5.Controls.Add(Me.NumericUpDown286)
        Me.TabPage5.Controls.Add(Me.NumericUpDown287)
        Me.TabPage5.Controls.Add(Me.CheckBox73)
        Me.TabPage5.Controls.Add(Me.Label88)
        Me.TabPage5.Controls.Add(Me.NumericUpDown288)
        Me.TabPage5.Controls.Add(Me.NumericUpDown289)
        Me.TabPage5.Controls.Add(Me.NumericUpDown290)
        Me.TabPage5.Controls.Add(Me.NumericUpDown291)
        Me.TabPage5.Controls.Add(Me.NumericUpDown292)
        Me.TabPage5.Controls.Add(Me.NumericUpDown293)
        Me.TabPage5.Controls.Add(Me.NumericUpDown294)
        Me.TabPage5.Controls.Add(Me.CheckBox74)
        Me.TabPage5.Controls.Add(Me.Label89)
        Me.TabPage5.Controls.Add(Me.NumericUpDown295)
        Me.TabPage5.Controls.Add(Me.NumericUpDown296)
        Me.TabPage5.Controls.Add(Me.NumericUpDown297)
        Me.TabPage5.Controls.Add(Me.NumericUpDown298)
        Me.TabPage5.Controls.Add(Me.NumericUpDown299)
        Me.TabPage5.Controls.Add(Me.NumericUpDown300)
        Me.TabPage5.Controls.Add(Me.NumericUpDown301)
        Me.TabPage5.Controls.Add(Me.CheckBox75)
        Me.TabPage5.Controls.Add(Me.Label90)
        Me.TabPage5.Controls.Add(Me.NumericUpDown302)
        Me.TabPage5.Controls.Add(Me.NumericUpDown303)
        Me.TabPage5.Controls.Add(Me.NumericUpDown304)
        Me.TabPage5.Controls.Add(Me.NumericUpDown305)
        Me.TabPage5.Controls.Add(Me.NumericUpDown306)
        Me.TabPage5.Controls.Add(Me.NumericUpDown307)
        Me.TabPage5.Controls.Add(Me.NumericUpDown308)
        Me.TabPage5.Controls.Add(Me.CheckBox76)
        Me.TabPage5.Controls.Add(Me.Label91)
        Me.TabPage5.Controls.Add(Me.NumericUpDown309)
        Me.TabPage5.Controls.Add(Me.NumericUpDown310)
        Me.TabPage5.Controls.Add(Me.NumericUpDown311)
        Me.TabPage5.Controls.Add(Me.NumericUpDown312)
        Me.TabPage5.Controls.Add(Me.NumericUpDown313)
        Me.TabPage5.Controls.Add(Me.NumericUpDown314)
        Me.TabPage5.Controls.Add(Me.NumericUpDown315)
        Me.TabPage5.Controls.Add(Me.CheckBox77)
        Me.TabPage5.Controls.Add(Me.Label92)
        Me.TabPage5.Controls.Add(Me.NumericUpDown316)
        Me.TabPage5.Controls.Add(Me.NumericUpDown317)
        Me.TabPage5.Controls.Add(Me.NumericUpDown318)
        Me.TabPage5.Controls.Add(Me.NumericUpDown319)
        Me.TabPage5.Controls.Add(Me.NumericUpDown320)
        Me.TabPage5.Controls.Add(Me.NumericUpDown321)
        Me.TabPage5.Controls.Add(Me.NumericUpDown322)
        Me.TabPage5.Controls.Add(Me.CheckBox78)
        Me.TabPage5.Controls.Add(Me.Label93)
        Me.TabPage5.Controls.Add(Me.NumericUpDown323)
        Me.TabPage5.Controls.Add(Me.NumericUpDown324)
        Me.TabPage5.Controls.Add(Me.NumericUpDown325)
        Me.TabPage5.Controls.Add(Me.NumericUpDown326)
        Me.TabPage5.Controls.Add(Me.NumericUpDown327)
        Me.TabPage5.Controls.Add(Me.NumericUpDown328)
        Me.TabPage5.Controls.Add(Me.NumericUpDown329)
        Me.TabPage5.Controls.Add(Me.CheckBox79)
        Me.TabPage5.Controls.Add(Me.Label94)
        Me.TabPage5.Controls.Add(Me.NumericUpDown330)
        Me.TabPage5.Controls.Add(Me.NumericUpDown331)
        Me.TabPage5.Controls.Add(Me.NumericUpDown332)
        Me.TabPage5.Controls.Add(Me.NumericUpDown333)
        Me.TabPage5.Controls.Add(Me.NumericUpDown334)
        Me.TabPage5.Controls.Add(Me.NumericUpDown335)
        Me.TabPage5.Controls.Add(Me.NumericUpDown336)
        Me.TabPage5.Controls.Add(Me.CheckBox80)
        Me.TabPage5.Controls.Add(Me.Label95)
        Me.TabPage5.Controls.Add(Me.NumericUpDown337)
        Me.TabPage5.Controls.Add(Me.NumericUpDown338)
        Me.TabPage5.Controls.Add(Me.NumericUpDown339)
        Me.TabPage5.Controls.Add(Me.NumericUpDown340)
        Me.TabPage5.Controls.Add(Me.NumericUpDown341)
        Me.TabPage5.Controls.Add(Me.NumericUpDown342)
        Me.TabPage5.Controls.Add(Me.NumericUpDown343)
        Me.TabPage5.Controls.Add(Me.CheckBox81)
        Me.TabPage5.Controls.Add(Me.Label96)
        Me.TabPage5.Controls.Add(Me.NumericUpDown344)
        Me.TabPage5.Controls.Add(Me.NumericUpDown345)
        Me.TabPage5.Controls.Add(Me.NumericUpDown346)
        Me.TabPage5.Controls.Add(Me.Label97)
        Me.TabPage5.Controls.Add(Me.Label98)
        Me.TabPage5.Controls.Add(Me.Label99)
        Me.TabPage5.Controls.Add(Me.NumericUpDown347)
        Me.TabPage5.Controls.Add(Me.Label100)
        Me.TabPage5.Controls.Add(Me.NumericUpDown348)
        Me.TabPage5.Controls.Add(Me.Label101)
        Me.TabPage5.Controls.Add(Me.NumericUpDown349)
        Me.TabPage5.Controls.Add(Me.NumericUpDown350)
        Me.TabPage5.Controls.Add(Me.Label102)
        Me.TabPage5.Controls.Add(Me.Label103)
        Me.TabPage5.Controls.Add(Me.CheckBox82)
        Me.TabPage5.Controls.Add(Me.Label104)
        Me.TabPage5.Controls.Add(Me.Label105)
        Me.TabPage5.Location = New Point(4, 22)

    End Sub

End Class
