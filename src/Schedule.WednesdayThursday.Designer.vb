Partial Class Schedule
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'NumericUpDown159
        '
        Me.NumericUpDown159.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown159.Name = "NumericUpDown159"
        Me.NumericUpDown159.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown159.TabIndex = 297
        Me.NumericUpDown159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown160
        '
        Me.NumericUpDown160.Location = New System.Drawing.Point(125, 259)
        Me.NumericUpDown160.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown160.Name = "NumericUpDown160"
        Me.NumericUpDown160.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown160.TabIndex = 295
        Me.NumericUpDown160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown161
        '
        Me.NumericUpDown161.Location = New System.Drawing.Point(54, 258)
        Me.NumericUpDown161.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown161.Name = "NumericUpDown161"
        Me.NumericUpDown161.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown161.TabIndex = 294
        Me.NumericUpDown161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(19, 261)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox55.TabIndex = 293
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Location = New System.Drawing.Point(8, 253)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(543, 33)
        Me.Label54.TabIndex = 296
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown162
        '
        Me.NumericUpDown162.Location = New System.Drawing.Point(485, 227)
        Me.NumericUpDown162.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown162.Name = "NumericUpDown162"
        Me.NumericUpDown162.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown162.TabIndex = 292
        Me.NumericUpDown162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown163
        '
        Me.NumericUpDown163.Location = New System.Drawing.Point(411, 227)
        Me.NumericUpDown163.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown163.Name = "NumericUpDown163"
        Me.NumericUpDown163.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown163.TabIndex = 291
        Me.NumericUpDown163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown164
        '
        Me.NumericUpDown164.Location = New System.Drawing.Point(342, 227)
        Me.NumericUpDown164.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown164.Name = "NumericUpDown164"
        Me.NumericUpDown164.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown164.TabIndex = 290
        Me.NumericUpDown164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown165
        '
        Me.NumericUpDown165.Location = New System.Drawing.Point(271, 226)
        Me.NumericUpDown165.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown165.Name = "NumericUpDown165"
        Me.NumericUpDown165.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown165.TabIndex = 289
        Me.NumericUpDown165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown166
        '
        Me.NumericUpDown166.Location = New System.Drawing.Point(195, 227)
        Me.NumericUpDown166.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown166.Name = "NumericUpDown166"
        Me.NumericUpDown166.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown166.TabIndex = 288
        Me.NumericUpDown166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown167
        '
        Me.NumericUpDown167.Location = New System.Drawing.Point(125, 227)
        Me.NumericUpDown167.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown167.Name = "NumericUpDown167"
        Me.NumericUpDown167.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown167.TabIndex = 286
        Me.NumericUpDown167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown168
        '
        Me.NumericUpDown168.Location = New System.Drawing.Point(54, 226)
        Me.NumericUpDown168.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown168.Name = "NumericUpDown168"
        Me.NumericUpDown168.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown168.TabIndex = 285
        Me.NumericUpDown168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(19, 229)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox56.TabIndex = 284
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Location = New System.Drawing.Point(8, 221)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(543, 33)
        Me.Label55.TabIndex = 287
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown169
        '
        Me.NumericUpDown169.Location = New System.Drawing.Point(485, 195)
        Me.NumericUpDown169.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown169.Name = "NumericUpDown169"
        Me.NumericUpDown169.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown169.TabIndex = 283
        Me.NumericUpDown169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown170
        '
        Me.NumericUpDown170.Location = New System.Drawing.Point(411, 195)
        Me.NumericUpDown170.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown170.Name = "NumericUpDown170"
        Me.NumericUpDown170.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown170.TabIndex = 282
        Me.NumericUpDown170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown171
        '
        Me.NumericUpDown171.Location = New System.Drawing.Point(342, 195)
        Me.NumericUpDown171.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown171.Name = "NumericUpDown171"
        Me.NumericUpDown171.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown171.TabIndex = 281
        Me.NumericUpDown171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown172
        '
        Me.NumericUpDown172.Location = New System.Drawing.Point(271, 194)
        Me.NumericUpDown172.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown172.Name = "NumericUpDown172"
        Me.NumericUpDown172.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown172.TabIndex = 280
        Me.NumericUpDown172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown173
        '
        Me.NumericUpDown173.Location = New System.Drawing.Point(195, 195)
        Me.NumericUpDown173.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown173.Name = "NumericUpDown173"
        Me.NumericUpDown173.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown173.TabIndex = 279
        Me.NumericUpDown173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown174
        '
        Me.NumericUpDown174.Location = New System.Drawing.Point(125, 195)
        Me.NumericUpDown174.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown174.Name = "NumericUpDown174"
        Me.NumericUpDown174.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown174.TabIndex = 277
        Me.NumericUpDown174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown175
        '
        Me.NumericUpDown175.Location = New System.Drawing.Point(54, 194)
        Me.NumericUpDown175.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown175.Name = "NumericUpDown175"
        Me.NumericUpDown175.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown175.TabIndex = 276
        Me.NumericUpDown175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Location = New System.Drawing.Point(19, 197)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox57.TabIndex = 275
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Location = New System.Drawing.Point(8, 189)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(543, 33)
        Me.Label56.TabIndex = 278
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown176
        '
        Me.NumericUpDown176.Location = New System.Drawing.Point(485, 163)
        Me.NumericUpDown176.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown176.Name = "NumericUpDown176"
        Me.NumericUpDown176.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown176.TabIndex = 274
        Me.NumericUpDown176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown177
        '
        Me.NumericUpDown177.Location = New System.Drawing.Point(411, 163)
        Me.NumericUpDown177.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown177.Name = "NumericUpDown177"
        Me.NumericUpDown177.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown177.TabIndex = 273
        Me.NumericUpDown177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown178
        '
        Me.NumericUpDown178.Location = New System.Drawing.Point(342, 163)
        Me.NumericUpDown178.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown178.Name = "NumericUpDown178"
        Me.NumericUpDown178.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown178.TabIndex = 272
        Me.NumericUpDown178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown179
        '
        Me.NumericUpDown179.Location = New System.Drawing.Point(271, 162)
        Me.NumericUpDown179.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown179.Name = "NumericUpDown179"
        Me.NumericUpDown179.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown179.TabIndex = 271
        Me.NumericUpDown179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown180
        '
        Me.NumericUpDown180.Location = New System.Drawing.Point(195, 163)
        Me.NumericUpDown180.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown180.Name = "NumericUpDown180"
        Me.NumericUpDown180.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown180.TabIndex = 270
        Me.NumericUpDown180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown181
        '
        Me.NumericUpDown181.Location = New System.Drawing.Point(125, 163)
        Me.NumericUpDown181.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown181.Name = "NumericUpDown181"
        Me.NumericUpDown181.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown181.TabIndex = 268
        Me.NumericUpDown181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown182
        '
        Me.NumericUpDown182.Location = New System.Drawing.Point(54, 162)
        Me.NumericUpDown182.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown182.Name = "NumericUpDown182"
        Me.NumericUpDown182.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown182.TabIndex = 267
        Me.NumericUpDown182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(19, 165)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox58.TabIndex = 266
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Location = New System.Drawing.Point(8, 157)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(543, 33)
        Me.Label57.TabIndex = 269
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown183
        '
        Me.NumericUpDown183.Location = New System.Drawing.Point(485, 132)
        Me.NumericUpDown183.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown183.Name = "NumericUpDown183"
        Me.NumericUpDown183.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown183.TabIndex = 265
        Me.NumericUpDown183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown184
        '
        Me.NumericUpDown184.Location = New System.Drawing.Point(411, 132)
        Me.NumericUpDown184.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown184.Name = "NumericUpDown184"
        Me.NumericUpDown184.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown184.TabIndex = 264
        Me.NumericUpDown184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown185
        '
        Me.NumericUpDown185.Location = New System.Drawing.Point(342, 132)
        Me.NumericUpDown185.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown185.Name = "NumericUpDown185"
        Me.NumericUpDown185.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown185.TabIndex = 263
        Me.NumericUpDown185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown186
        '
        Me.NumericUpDown186.Location = New System.Drawing.Point(271, 131)
        Me.NumericUpDown186.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown186.Name = "NumericUpDown186"
        Me.NumericUpDown186.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown186.TabIndex = 262
        Me.NumericUpDown186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown187
        '
        Me.NumericUpDown187.Location = New System.Drawing.Point(195, 132)
        Me.NumericUpDown187.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown187.Name = "NumericUpDown187"
        Me.NumericUpDown187.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown187.TabIndex = 261
        Me.NumericUpDown187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown188
        '
        Me.NumericUpDown188.Location = New System.Drawing.Point(125, 132)
        Me.NumericUpDown188.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown188.Name = "NumericUpDown188"
        Me.NumericUpDown188.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown188.TabIndex = 259
        Me.NumericUpDown188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown189
        '
        Me.NumericUpDown189.Location = New System.Drawing.Point(54, 131)
        Me.NumericUpDown189.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown189.Name = "NumericUpDown189"
        Me.NumericUpDown189.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown189.TabIndex = 258
        Me.NumericUpDown189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Location = New System.Drawing.Point(19, 134)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox59.TabIndex = 257
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Location = New System.Drawing.Point(8, 126)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(543, 33)
        Me.Label58.TabIndex = 260
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown190
        '
        Me.NumericUpDown190.Location = New System.Drawing.Point(485, 100)
        Me.NumericUpDown190.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown190.Name = "NumericUpDown190"
        Me.NumericUpDown190.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown190.TabIndex = 256
        Me.NumericUpDown190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown191
        '
        Me.NumericUpDown191.Location = New System.Drawing.Point(411, 100)
        Me.NumericUpDown191.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown191.Name = "NumericUpDown191"
        Me.NumericUpDown191.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown191.TabIndex = 255
        Me.NumericUpDown191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown192
        '
        Me.NumericUpDown192.Location = New System.Drawing.Point(342, 100)
        Me.NumericUpDown192.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown192.Name = "NumericUpDown192"
        Me.NumericUpDown192.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown192.TabIndex = 254
        Me.NumericUpDown192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown193
        '
        Me.NumericUpDown193.Location = New System.Drawing.Point(271, 99)
        Me.NumericUpDown193.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown193.Name = "NumericUpDown193"
        Me.NumericUpDown193.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown193.TabIndex = 253
        Me.NumericUpDown193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown194
        '
        Me.NumericUpDown194.Location = New System.Drawing.Point(195, 100)
        Me.NumericUpDown194.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown194.Name = "NumericUpDown194"
        Me.NumericUpDown194.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown194.TabIndex = 252
        Me.NumericUpDown194.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown195
        '
        Me.NumericUpDown195.Location = New System.Drawing.Point(125, 100)
        Me.NumericUpDown195.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown195.Name = "NumericUpDown195"
        Me.NumericUpDown195.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown195.TabIndex = 250
        Me.NumericUpDown195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown196
        '
        Me.NumericUpDown196.Location = New System.Drawing.Point(54, 99)
        Me.NumericUpDown196.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown196.Name = "NumericUpDown196"
        Me.NumericUpDown196.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown196.TabIndex = 249
        Me.NumericUpDown196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Location = New System.Drawing.Point(19, 102)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox60.TabIndex = 248
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Location = New System.Drawing.Point(8, 94)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(543, 33)
        Me.Label59.TabIndex = 251
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown197
        '
        Me.NumericUpDown197.Location = New System.Drawing.Point(485, 68)
        Me.NumericUpDown197.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown197.Name = "NumericUpDown197"
        Me.NumericUpDown197.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown197.TabIndex = 247
        Me.NumericUpDown197.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown198
        '
        Me.NumericUpDown198.Location = New System.Drawing.Point(411, 68)
        Me.NumericUpDown198.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown198.Name = "NumericUpDown198"
        Me.NumericUpDown198.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown198.TabIndex = 246
        Me.NumericUpDown198.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown199
        '
        Me.NumericUpDown199.Location = New System.Drawing.Point(342, 68)
        Me.NumericUpDown199.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown199.Name = "NumericUpDown199"
        Me.NumericUpDown199.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown199.TabIndex = 245
        Me.NumericUpDown199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown200
        '
        Me.NumericUpDown200.Location = New System.Drawing.Point(271, 67)
        Me.NumericUpDown200.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown200.Name = "NumericUpDown200"
        Me.NumericUpDown200.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown200.TabIndex = 244
        Me.NumericUpDown200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown201
        '
        Me.NumericUpDown201.Location = New System.Drawing.Point(195, 68)
        Me.NumericUpDown201.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown201.Name = "NumericUpDown201"
        Me.NumericUpDown201.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown201.TabIndex = 243
        Me.NumericUpDown201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown202
        '
        Me.NumericUpDown202.Location = New System.Drawing.Point(125, 68)
        Me.NumericUpDown202.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown202.Name = "NumericUpDown202"
        Me.NumericUpDown202.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown202.TabIndex = 241
        Me.NumericUpDown202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown203
        '
        Me.NumericUpDown203.Location = New System.Drawing.Point(54, 67)
        Me.NumericUpDown203.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown203.Name = "NumericUpDown203"
        Me.NumericUpDown203.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown203.TabIndex = 240
        Me.NumericUpDown203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(19, 70)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox61.TabIndex = 239
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Location = New System.Drawing.Point(8, 62)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(543, 33)
        Me.Label60.TabIndex = 242
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown204
        '
        Me.NumericUpDown204.Location = New System.Drawing.Point(485, 36)
        Me.NumericUpDown204.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown204.Name = "NumericUpDown204"
        Me.NumericUpDown204.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown204.TabIndex = 238
        Me.NumericUpDown204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown205
        '
        Me.NumericUpDown205.Location = New System.Drawing.Point(411, 36)
        Me.NumericUpDown205.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown205.Name = "NumericUpDown205"
        Me.NumericUpDown205.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown205.TabIndex = 237
        Me.NumericUpDown205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown206
        '
        Me.NumericUpDown206.Location = New System.Drawing.Point(342, 36)
        Me.NumericUpDown206.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown206.Name = "NumericUpDown206"
        Me.NumericUpDown206.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown206.TabIndex = 236
        Me.NumericUpDown206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Location = New System.Drawing.Point(478, 11)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(73, 20)
        Me.Label61.TabIndex = 235
        Me.Label61.Text = "Relais 25-32"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Location = New System.Drawing.Point(406, 11)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(73, 20)
        Me.Label62.TabIndex = 234
        Me.Label62.Text = "Relais 17-24"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Location = New System.Drawing.Point(334, 11)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(73, 20)
        Me.Label63.TabIndex = 233
        Me.Label63.Text = "Relais 9-16"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown207
        '
        Me.NumericUpDown207.Location = New System.Drawing.Point(271, 35)
        Me.NumericUpDown207.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown207.Name = "NumericUpDown207"
        Me.NumericUpDown207.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown207.TabIndex = 232
        Me.NumericUpDown207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Location = New System.Drawing.Point(262, 11)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(73, 20)
        Me.Label64.TabIndex = 231
        Me.Label64.Text = "Relais 1-8"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown208
        '
        Me.NumericUpDown208.Location = New System.Drawing.Point(195, 36)
        Me.NumericUpDown208.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown208.Name = "NumericUpDown208"
        Me.NumericUpDown208.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown208.TabIndex = 230
        Me.NumericUpDown208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Location = New System.Drawing.Point(190, 11)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(73, 20)
        Me.Label65.TabIndex = 229
        Me.Label65.Text = "Seconds"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown209
        '
        Me.NumericUpDown209.Location = New System.Drawing.Point(125, 36)
        Me.NumericUpDown209.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown209.Name = "NumericUpDown209"
        Me.NumericUpDown209.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown209.TabIndex = 227
        Me.NumericUpDown209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown210
        '
        Me.NumericUpDown210.Location = New System.Drawing.Point(54, 35)
        Me.NumericUpDown210.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown210.Name = "NumericUpDown210"
        Me.NumericUpDown210.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown210.TabIndex = 226
        Me.NumericUpDown210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Location = New System.Drawing.Point(118, 11)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(73, 20)
        Me.Label66.TabIndex = 225
        Me.Label66.Text = "Minutes"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Location = New System.Drawing.Point(46, 11)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(73, 20)
        Me.Label67.TabIndex = 224
        Me.Label67.Text = "Hours"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(19, 38)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox62.TabIndex = 223
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Location = New System.Drawing.Point(8, 11)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(39, 20)
        Me.Label68.TabIndex = 222
        Me.Label68.Text = "Active"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label68.UseCompatibleTextRendering = True
        '
        'Label69
        '
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Location = New System.Drawing.Point(8, 30)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(543, 33)
        Me.Label69.TabIndex = 228
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.NumericUpDown211)
        Me.TabPage4.Controls.Add(Me.NumericUpDown212)
        Me.TabPage4.Controls.Add(Me.NumericUpDown213)
        Me.TabPage4.Controls.Add(Me.NumericUpDown214)
        Me.TabPage4.Controls.Add(Me.NumericUpDown215)
        Me.TabPage4.Controls.Add(Me.NumericUpDown216)
        Me.TabPage4.Controls.Add(Me.NumericUpDown217)
        Me.TabPage4.Controls.Add(Me.CheckBox63)
        Me.TabPage4.Controls.Add(Me.Label70)
        Me.TabPage4.Controls.Add(Me.NumericUpDown218)
        Me.TabPage4.Controls.Add(Me.NumericUpDown219)
        Me.TabPage4.Controls.Add(Me.NumericUpDown220)
        Me.TabPage4.Controls.Add(Me.NumericUpDown221)
        Me.TabPage4.Controls.Add(Me.NumericUpDown222)
        Me.TabPage4.Controls.Add(Me.NumericUpDown223)
        Me.TabPage4.Controls.Add(Me.NumericUpDown224)
        Me.TabPage4.Controls.Add(Me.CheckBox64)
        Me.TabPage4.Controls.Add(Me.Label71)
        Me.TabPage4.Controls.Add(Me.NumericUpDown225)
        Me.TabPage4.Controls.Add(Me.NumericUpDown226)
        Me.TabPage4.Controls.Add(Me.NumericUpDown227)
        Me.TabPage4.Controls.Add(Me.NumericUpDown228)
        Me.TabPage4.Controls.Add(Me.NumericUpDown229)
        Me.TabPage4.Controls.Add(Me.NumericUpDown230)
        Me.TabPage4.Controls.Add(Me.NumericUpDown231)
        Me.TabPage4.Controls.Add(Me.CheckBox65)
        Me.TabPage4.Controls.Add(Me.Label72)
        Me.TabPage4.Controls.Add(Me.NumericUpDown232)
        Me.TabPage4.Controls.Add(Me.NumericUpDown233)
        Me.TabPage4.Controls.Add(Me.NumericUpDown234)
        Me.TabPage4.Controls.Add(Me.NumericUpDown235)
        Me.TabPage4.Controls.Add(Me.NumericUpDown236)
        Me.TabPage4.Controls.Add(Me.NumericUpDown237)
        Me.TabPage4.Controls.Add(Me.NumericUpDown238)
        Me.TabPage4.Controls.Add(Me.CheckBox66)
        Me.TabPage4.Controls.Add(Me.Label73)
        Me.TabPage4.Controls.Add(Me.NumericUpDown239)
        Me.TabPage4.Controls.Add(Me.NumericUpDown240)
        Me.TabPage4.Controls.Add(Me.NumericUpDown241)
        Me.TabPage4.Controls.Add(Me.NumericUpDown242)
        Me.TabPage4.Controls.Add(Me.NumericUpDown243)
        Me.TabPage4.Controls.Add(Me.NumericUpDown244)
        Me.TabPage4.Controls.Add(Me.NumericUpDown245)
        Me.TabPage4.Controls.Add(Me.CheckBox67)
        Me.TabPage4.Controls.Add(Me.Label74)
        Me.TabPage4.Controls.Add(Me.NumericUpDown246)
        Me.TabPage4.Controls.Add(Me.NumericUpDown247)
        Me.TabPage4.Controls.Add(Me.NumericUpDown248)
        Me.TabPage4.Controls.Add(Me.NumericUpDown249)
        Me.TabPage4.Controls.Add(Me.NumericUpDown250)
        Me.TabPage4.Controls.Add(Me.NumericUpDown251)
        Me.TabPage4.Controls.Add(Me.NumericUpDown252)
        Me.TabPage4.Controls.Add(Me.CheckBox68)
        Me.TabPage4.Controls.Add(Me.Label75)
        Me.TabPage4.Controls.Add(Me.NumericUpDown253)
        Me.TabPage4.Controls.Add(Me.NumericUpDown254)
        Me.TabPage4.Controls.Add(Me.NumericUpDown255)
        Me.TabPage4.Controls.Add(Me.NumericUpDown256)
        Me.TabPage4.Controls.Add(Me.NumericUpDown257)
        Me.TabPage4.Controls.Add(Me.NumericUpDown258)
        Me.TabPage4.Controls.Add(Me.NumericUpDown259)
        Me.TabPage4.Controls.Add(Me.CheckBox69)
        Me.TabPage4.Controls.Add(Me.Label76)
        Me.TabPage4.Controls.Add(Me.NumericUpDown260)
        Me.TabPage4.Controls.Add(Me.NumericUpDown261)
        Me.TabPage4.Controls.Add(Me.NumericUpDown262)
        Me.TabPage4.Controls.Add(Me.NumericUpDown263)
        Me.TabPage4.Controls.Add(Me.NumericUpDown264)
        Me.TabPage4.Controls.Add(Me.NumericUpDown265)
        Me.TabPage4.Controls.Add(Me.NumericUpDown266)
        Me.TabPage4.Controls.Add(Me.CheckBox70)
        Me.TabPage4.Controls.Add(Me.Label77)
        Me.TabPage4.Controls.Add(Me.NumericUpDown267)
        Me.TabPage4.Controls.Add(Me.NumericUpDown268)
        Me.TabPage4.Controls.Add(Me.NumericUpDown269)
        Me.TabPage4.Controls.Add(Me.NumericUpDown270)
        Me.TabPage4.Controls.Add(Me.NumericUpDown271)
        Me.TabPage4.Controls.Add(Me.NumericUpDown272)
        Me.TabPage4.Controls.Add(Me.NumericUpDown273)
        Me.TabPage4.Controls.Add(Me.CheckBox71)
        Me.TabPage4.Controls.Add(Me.Label78)
        Me.TabPage4.Controls.Add(Me.NumericUpDown274)
        Me.TabPage4.Controls.Add(Me.NumericUpDown275)
        Me.TabPage4.Controls.Add(Me.NumericUpDown276)
        Me.TabPage4.Controls.Add(Me.Label79)
        Me.TabPage4.Controls.Add(Me.Label80)
        Me.TabPage4.Controls.Add(Me.Label81)
        Me.TabPage4.Controls.Add(Me.NumericUpDown277)
        Me.TabPage4.Controls.Add(Me.Label82)
        Me.TabPage4.Controls.Add(Me.NumericUpDown278)
        Me.TabPage4.Controls.Add(Me.Label83)
        Me.TabPage4.Controls.Add(Me.NumericUpDown279)
        Me.TabPage4.Controls.Add(Me.NumericUpDown280)
        Me.TabPage4.Controls.Add(Me.Label84)
        Me.TabPage4.Controls.Add(Me.Label85)
        Me.TabPage4.Controls.Add(Me.CheckBox72)
        Me.TabPage4.Controls.Add(Me.Label86)
        Me.TabPage4.Controls.Add(Me.Label87)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(559, 357)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Thursday"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'NumericUpDown211
        '
        Me.NumericUpDown211.Location = New System.Drawing.Point(485, 322)
        Me.NumericUpDown211.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown211.Name = "NumericUpDown211"
        Me.NumericUpDown211.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown211.TabIndex = 319
        Me.NumericUpDown211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown212
        '
        Me.NumericUpDown212.Location = New System.Drawing.Point(411, 322)
        Me.NumericUpDown212.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown212.Name = "NumericUpDown212"
        Me.NumericUpDown212.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown212.TabIndex = 318
        Me.NumericUpDown212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown213
        '
        Me.NumericUpDown213.Location = New System.Drawing.Point(342, 322)
        Me.NumericUpDown213.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown213.Name = "NumericUpDown213"
        Me.NumericUpDown213.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown213.TabIndex = 317
        Me.NumericUpDown213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown214
        '
        Me.NumericUpDown214.Location = New System.Drawing.Point(271, 321)
        Me.NumericUpDown214.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown214.Name = "NumericUpDown214"
        Me.NumericUpDown214.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown214.TabIndex = 316
        Me.NumericUpDown214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown215
        '
        Me.NumericUpDown215.Location = New System.Drawing.Point(195, 322)
        Me.NumericUpDown215.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown215.Name = "NumericUpDown215"
        Me.NumericUpDown215.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown215.TabIndex = 315
        Me.NumericUpDown215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown216
        '
        Me.NumericUpDown216.Location = New System.Drawing.Point(125, 322)
        Me.NumericUpDown216.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown216.Name = "NumericUpDown216"
        Me.NumericUpDown216.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown216.TabIndex = 313
        Me.NumericUpDown216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown217
        '
        Me.NumericUpDown217.Location = New System.Drawing.Point(54, 321)
        Me.NumericUpDown217.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown217.Name = "NumericUpDown217"
        Me.NumericUpDown217.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown217.TabIndex = 312
        Me.NumericUpDown217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Location = New System.Drawing.Point(19, 324)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox63.TabIndex = 311
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Location = New System.Drawing.Point(8, 316)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(543, 33)
        Me.Label70.TabIndex = 314
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown218
        '
        Me.NumericUpDown218.Location = New System.Drawing.Point(485, 290)
        Me.NumericUpDown218.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown218.Name = "NumericUpDown218"
        Me.NumericUpDown218.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown218.TabIndex = 310
        Me.NumericUpDown218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown219
        '
        Me.NumericUpDown219.Location = New System.Drawing.Point(411, 290)
        Me.NumericUpDown219.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown219.Name = "NumericUpDown219"
        Me.NumericUpDown219.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown219.TabIndex = 309
    End Sub
End Class
