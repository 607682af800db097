Partial Class fmOptions
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(24, 16)
        Me.Label95.TabIndex = 223
        Me.Label95.Text = "67"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo66
        '
        Me.lingo66.AllowDrop = True
        Me.lingo66.Location = New System.Drawing.Point(501, 742)
        Me.lingo66.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo66.Name = "lingo66"
        Me.lingo66.Size = New System.Drawing.Size(165, 22)
        Me.lingo66.TabIndex = 219
        Me.lingo66.Text = "Full House"
        '
        'spk66
        '
        Me.spk66.Image = My.Resources.Resources.spk
        Me.spk66.Location = New System.Drawing.Point(668, 741)
        Me.spk66.Margin = New System.Windows.Forms.Padding(0)
        Me.spk66.Name = "spk66"
        Me.spk66.Size = New System.Drawing.Size(29, 31)
        Me.spk66.TabIndex = 221
        Me.spk66.UseVisualStyleBackColor = True
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(472, 746)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(24, 16)
        Me.Label96.TabIndex = 220
        Me.Label96.Text = "66"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo65
        '
        Me.lingo65.AllowDrop = True
        Me.lingo65.Location = New System.Drawing.Point(268, 742)
        Me.lingo65.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo65.Name = "lingo65"
        Me.lingo65.Size = New System.Drawing.Size(165, 22)
        Me.lingo65.TabIndex = 216
        Me.lingo65.Text = "Full House"
        '
        'spk65
        '
        Me.spk65.Image = My.Resources.Resources.spk
        Me.spk65.Location = New System.Drawing.Point(432, 741)
        Me.spk65.Margin = New System.Windows.Forms.Padding(0)
        Me.spk65.Name = "spk65"
        Me.spk65.Size = New System.Drawing.Size(29, 31)
        Me.spk65.TabIndex = 218
        Me.spk65.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Location = New System.Drawing.Point(239, 746)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(24, 16)
        Me.Label97.TabIndex = 217
        Me.Label97.Text = "65"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo64
        '
        Me.lingo64.AllowDrop = True
        Me.lingo64.Location = New System.Drawing.Point(38, 742)
        Me.lingo64.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo64.Name = "lingo64"
        Me.lingo64.Size = New System.Drawing.Size(165, 22)
        Me.lingo64.TabIndex = 213
        Me.lingo64.Text = "Full House"
        '
        'spk64
        '
        Me.spk64.Image = My.Resources.Resources.spk
        Me.spk64.Location = New System.Drawing.Point(202, 741)
        Me.spk64.Margin = New System.Windows.Forms.Padding(0)
        Me.spk64.Name = "spk64"
        Me.spk64.Size = New System.Drawing.Size(29, 31)
        Me.spk64.TabIndex = 215
        Me.spk64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk64.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(8, 746)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(24, 16)
        Me.Label98.TabIndex = 214
        Me.Label98.Text = "64"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo63
        '
        Me.lingo63.AllowDrop = True
        Me.lingo63.Location = New System.Drawing.Point(501, 708)
        Me.lingo63.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo63.Name = "lingo63"
        Me.lingo63.Size = New System.Drawing.Size(165, 22)
        Me.lingo63.TabIndex = 210
        Me.lingo63.Text = "Full House"
        '
        'spk63
        '
        Me.spk63.Image = My.Resources.Resources.spk
        Me.spk63.Location = New System.Drawing.Point(668, 706)
        Me.spk63.Margin = New System.Windows.Forms.Padding(0)
        Me.spk63.Name = "spk63"
        Me.spk63.Size = New System.Drawing.Size(29, 31)
        Me.spk63.TabIndex = 212
        Me.spk63.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Location = New System.Drawing.Point(472, 711)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(24, 16)
        Me.Label99.TabIndex = 211
        Me.Label99.Text = "63"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo62
        '
        Me.lingo62.AllowDrop = True
        Me.lingo62.Location = New System.Drawing.Point(268, 708)
        Me.lingo62.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo62.Name = "lingo62"
        Me.lingo62.Size = New System.Drawing.Size(165, 22)
        Me.lingo62.TabIndex = 207
        Me.lingo62.Text = "Full House"
        '
        'spk62
        '
        Me.spk62.Image = My.Resources.Resources.spk
        Me.spk62.Location = New System.Drawing.Point(432, 706)
        Me.spk62.Margin = New System.Windows.Forms.Padding(0)
        Me.spk62.Name = "spk62"
        Me.spk62.Size = New System.Drawing.Size(29, 31)
        Me.spk62.TabIndex = 209
        Me.spk62.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Location = New System.Drawing.Point(239, 711)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(24, 16)
        Me.Label100.TabIndex = 208
        Me.Label100.Text = "62"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo61
        '
        Me.lingo61.AllowDrop = True
        Me.lingo61.Location = New System.Drawing.Point(38, 708)
        Me.lingo61.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo61.Name = "lingo61"
        Me.lingo61.Size = New System.Drawing.Size(165, 22)
        Me.lingo61.TabIndex = 204
        Me.lingo61.Text = "Full House"
        '
        'spk61
        '
        Me.spk61.Image = My.Resources.Resources.spk
        Me.spk61.Location = New System.Drawing.Point(202, 706)
        Me.spk61.Margin = New System.Windows.Forms.Padding(0)
        Me.spk61.Name = "spk61"
        Me.spk61.Size = New System.Drawing.Size(29, 31)
        Me.spk61.TabIndex = 206
        Me.spk61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk61.UseVisualStyleBackColor = True
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(8, 711)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(24, 16)
        Me.Label101.TabIndex = 205
        Me.Label101.Text = "61"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo60
        '
        Me.lingo60.AllowDrop = True
        Me.lingo60.Location = New System.Drawing.Point(501, 672)
        Me.lingo60.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo60.Name = "lingo60"
        Me.lingo60.Size = New System.Drawing.Size(165, 22)
        Me.lingo60.TabIndex = 201
        Me.lingo60.Text = "Full House"
        '
        'spk60
        '
        Me.spk60.Image = My.Resources.Resources.spk
        Me.spk60.Location = New System.Drawing.Point(668, 672)
        Me.spk60.Margin = New System.Windows.Forms.Padding(0)
        Me.spk60.Name = "spk60"
        Me.spk60.Size = New System.Drawing.Size(29, 31)
        Me.spk60.TabIndex = 203
        Me.spk60.UseVisualStyleBackColor = True
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(472, 678)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(24, 16)
        Me.Label102.TabIndex = 202
        Me.Label102.Text = "60"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo59
        '
        Me.lingo59.AllowDrop = True
        Me.lingo59.Location = New System.Drawing.Point(268, 672)
        Me.lingo59.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo59.Name = "lingo59"
        Me.lingo59.Size = New System.Drawing.Size(165, 22)
        Me.lingo59.TabIndex = 198
        Me.lingo59.Text = "Full House"
        '
        'spk59
        '
        Me.spk59.Image = My.Resources.Resources.spk
        Me.spk59.Location = New System.Drawing.Point(432, 672)
        Me.spk59.Margin = New System.Windows.Forms.Padding(0)
        Me.spk59.Name = "spk59"
        Me.spk59.Size = New System.Drawing.Size(29, 31)
        Me.spk59.TabIndex = 200
        Me.spk59.UseVisualStyleBackColor = True
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Location = New System.Drawing.Point(239, 678)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(24, 16)
        Me.Label103.TabIndex = 199
        Me.Label103.Text = "59"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo58
        '
        Me.lingo58.AllowDrop = True
        Me.lingo58.Location = New System.Drawing.Point(38, 672)
        Me.lingo58.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo58.Name = "lingo58"
        Me.lingo58.Size = New System.Drawing.Size(165, 22)
        Me.lingo58.TabIndex = 195
        Me.lingo58.Text = "Full House"
        '
        'spk58
        '
        Me.spk58.Image = My.Resources.Resources.spk
        Me.spk58.Location = New System.Drawing.Point(202, 672)
        Me.spk58.Margin = New System.Windows.Forms.Padding(0)
        Me.spk58.Name = "spk58"
        Me.spk58.Size = New System.Drawing.Size(29, 31)
        Me.spk58.TabIndex = 197
        Me.spk58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk58.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Location = New System.Drawing.Point(8, 678)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(24, 16)
        Me.Label104.TabIndex = 196
        Me.Label104.Text = "58"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo57
        '
        Me.lingo57.AllowDrop = True
        Me.lingo57.Location = New System.Drawing.Point(501, 639)
        Me.lingo57.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo57.Name = "lingo57"
        Me.lingo57.Size = New System.Drawing.Size(165, 22)
        Me.lingo57.TabIndex = 192
        Me.lingo57.Text = "Full House"
        '
        'spk57
        '
        Me.spk57.Image = My.Resources.Resources.spk
        Me.spk57.Location = New System.Drawing.Point(668, 638)
        Me.spk57.Margin = New System.Windows.Forms.Padding(0)
        Me.spk57.Name = "spk57"
        Me.spk57.Size = New System.Drawing.Size(29, 31)
        Me.spk57.TabIndex = 194
        Me.spk57.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Location = New System.Drawing.Point(472, 642)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(24, 16)
        Me.Label105.TabIndex = 193
        Me.Label105.Text = "57"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo56
        '
        Me.lingo56.AllowDrop = True
        Me.lingo56.Location = New System.Drawing.Point(268, 639)
        Me.lingo56.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo56.Name = "lingo56"
        Me.lingo56.Size = New System.Drawing.Size(165, 22)
        Me.lingo56.TabIndex = 189
        Me.lingo56.Text = "Full House"
        '
        'spk56
        '
        Me.spk56.Image = My.Resources.Resources.spk
        Me.spk56.Location = New System.Drawing.Point(432, 638)
        Me.spk56.Margin = New System.Windows.Forms.Padding(0)
        Me.spk56.Name = "spk56"
        Me.spk56.Size = New System.Drawing.Size(29, 31)
        Me.spk56.TabIndex = 191
        Me.spk56.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Location = New System.Drawing.Point(239, 642)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(24, 16)
        Me.Label106.TabIndex = 190
        Me.Label106.Text = "56"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo55
        '
        Me.lingo55.AllowDrop = True
        Me.lingo55.Location = New System.Drawing.Point(38, 639)
        Me.lingo55.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo55.Name = "lingo55"
        Me.lingo55.Size = New System.Drawing.Size(165, 22)
        Me.lingo55.TabIndex = 186
        Me.lingo55.Text = "Full House"
        '
        'spk55
        '
        Me.spk55.Image = My.Resources.Resources.spk
        Me.spk55.Location = New System.Drawing.Point(202, 638)
        Me.spk55.Margin = New System.Windows.Forms.Padding(0)
        Me.spk55.Name = "spk55"
        Me.spk55.Size = New System.Drawing.Size(29, 31)
        Me.spk55.TabIndex = 188
        Me.spk55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk55.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(8, 642)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(24, 16)
        Me.Label107.TabIndex = 187
        Me.Label107.Text = "55"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo54
        '
        Me.lingo54.AllowDrop = True
        Me.lingo54.Location = New System.Drawing.Point(501, 604)
        Me.lingo54.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo54.Name = "lingo54"
        Me.lingo54.Size = New System.Drawing.Size(165, 22)
        Me.lingo54.TabIndex = 183
        Me.lingo54.Text = "Full House"
        '
        'spk54
        '
        Me.spk54.Image = My.Resources.Resources.spk
        Me.spk54.Location = New System.Drawing.Point(668, 602)
        Me.spk54.Margin = New System.Windows.Forms.Padding(0)
        Me.spk54.Name = "spk54"
        Me.spk54.Size = New System.Drawing.Size(29, 31)
        Me.spk54.TabIndex = 185
        Me.spk54.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(472, 608)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(24, 16)
        Me.Label108.TabIndex = 184
        Me.Label108.Text = "54"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo53
        '
        Me.lingo53.AllowDrop = True
        Me.lingo53.Location = New System.Drawing.Point(268, 604)
        Me.lingo53.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo53.Name = "lingo53"
        Me.lingo53.Size = New System.Drawing.Size(165, 22)
        Me.lingo53.TabIndex = 180
        Me.lingo53.Text = "Full House"
        '
        'spk53
        '
        Me.spk53.Image = My.Resources.Resources.spk
        Me.spk53.Location = New System.Drawing.Point(432, 602)
        Me.spk53.Margin = New System.Windows.Forms.Padding(0)
        Me.spk53.Name = "spk53"
        Me.spk53.Size = New System.Drawing.Size(29, 31)
        Me.spk53.TabIndex = 182
        Me.spk53.UseVisualStyleBackColor = True
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Location = New System.Drawing.Point(239, 608)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(24, 16)
        Me.Label109.TabIndex = 181
        Me.Label109.Text = "53"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo52
        '
        Me.lingo52.AllowDrop = True
        Me.lingo52.Location = New System.Drawing.Point(38, 604)
        Me.lingo52.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo52.Name = "lingo52"
        Me.lingo52.Size = New System.Drawing.Size(165, 22)
        Me.lingo52.TabIndex = 177
        Me.lingo52.Text = "Full House"
        '
        'spk52
        '
        Me.spk52.Image = My.Resources.Resources.spk
        Me.spk52.Location = New System.Drawing.Point(202, 602)
        Me.spk52.Margin = New System.Windows.Forms.Padding(0)
        Me.spk52.Name = "spk52"
        Me.spk52.Size = New System.Drawing.Size(29, 31)
        Me.spk52.TabIndex = 179
        Me.spk52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk52.UseVisualStyleBackColor = True
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(8, 608)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(24, 16)
        Me.Label110.TabIndex = 178
        Me.Label110.Text = "52"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo51
        '
        Me.lingo51.AllowDrop = True
        Me.lingo51.Location = New System.Drawing.Point(501, 570)
        Me.lingo51.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo51.Name = "lingo51"
        Me.lingo51.Size = New System.Drawing.Size(165, 22)
        Me.lingo51.TabIndex = 174
        Me.lingo51.Text = "Full House"
        '
        'spk51
        '
        Me.spk51.Image = My.Resources.Resources.spk
        Me.spk51.Location = New System.Drawing.Point(668, 569)
        Me.spk51.Margin = New System.Windows.Forms.Padding(0)
        Me.spk51.Name = "spk51"
        Me.spk51.Size = New System.Drawing.Size(29, 31)
        Me.spk51.TabIndex = 176
        Me.spk51.UseVisualStyleBackColor = True
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(472, 574)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(24, 16)
        Me.Label111.TabIndex = 175
        Me.Label111.Text = "51"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo50
        '
        Me.lingo50.AllowDrop = True
        Me.lingo50.Location = New System.Drawing.Point(268, 570)
        Me.lingo50.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo50.Name = "lingo50"
        Me.lingo50.Size = New System.Drawing.Size(165, 22)
        Me.lingo50.TabIndex = 171
        Me.lingo50.Text = "Full House"
        '
        'spk50
        '
        Me.spk50.Image = My.Resources.Resources.spk
        Me.spk50.Location = New System.Drawing.Point(432, 569)
        Me.spk50.Margin = New System.Windows.Forms.Padding(0)
        Me.spk50.Name = "spk50"
        Me.spk50.Size = New System.Drawing.Size(29, 31)
        Me.spk50.TabIndex = 173
        Me.spk50.UseVisualStyleBackColor = True
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Location = New System.Drawing.Point(239, 574)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(24, 16)
        Me.Label112.TabIndex = 172
        Me.Label112.Text = "50"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo49
        '
        Me.lingo49.AllowDrop = True
        Me.lingo49.Location = New System.Drawing.Point(38, 570)
        Me.lingo49.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo49.Name = "lingo49"
        Me.lingo49.Size = New System.Drawing.Size(165, 22)
        Me.lingo49.TabIndex = 168
        Me.lingo49.Text = "Full House"
        '
        'spk49
        '
        Me.spk49.Image = My.Resources.Resources.spk
        Me.spk49.Location = New System.Drawing.Point(202, 569)
        Me.spk49.Margin = New System.Windows.Forms.Padding(0)
        Me.spk49.Name = "spk49"
        Me.spk49.Size = New System.Drawing.Size(29, 31)
        Me.spk49.TabIndex = 170
        Me.spk49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk49.UseVisualStyleBackColor = True
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Location = New System.Drawing.Point(8, 574)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(24, 16)
        Me.Label113.TabIndex = 169
        Me.Label113.Text = "49"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo48
        '
        Me.lingo48.AllowDrop = True
        Me.lingo48.Location = New System.Drawing.Point(501, 535)
        Me.lingo48.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo48.Name = "lingo48"
        Me.lingo48.Size = New System.Drawing.Size(165, 22)
        Me.lingo48.TabIndex = 165
        Me.lingo48.Text = "Full House"
        '
        'spk48
        '
        Me.spk48.Image = My.Resources.Resources.spk
        Me.spk48.Location = New System.Drawing.Point(668, 534)
        Me.spk48.Margin = New System.Windows.Forms.Padding(0)
        Me.spk48.Name = "spk48"
        Me.spk48.Size = New System.Drawing.Size(29, 31)
        Me.spk48.TabIndex = 167
        Me.spk48.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(472, 539)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(24, 16)
        Me.Label48.TabIndex = 166
        Me.Label48.Text = "48"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo47
        '
        Me.lingo47.AllowDrop = True
        Me.lingo47.Location = New System.Drawing.Point(268, 535)
        Me.lingo47.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo47.Name = "lingo47"
        Me.lingo47.Size = New System.Drawing.Size(165, 22)
        Me.lingo47.TabIndex = 162
        Me.lingo47.Text = "Full House"
        '
        'spk47
        '
        Me.spk47.Image = My.Resources.Resources.spk
        Me.spk47.Location = New System.Drawing.Point(432, 534)
        Me.spk47.Margin = New System.Windows.Forms.Padding(0)
        Me.spk47.Name = "spk47"
        Me.spk47.Size = New System.Drawing.Size(29, 31)
        Me.spk47.TabIndex = 164
        Me.spk47.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(239, 539)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(24, 16)
        Me.Label49.TabIndex = 163
        Me.Label49.Text = "47"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo46
        '
        Me.lingo46.AllowDrop = True
        Me.lingo46.Location = New System.Drawing.Point(38, 535)
        Me.lingo46.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo46.Name = "lingo46"
        Me.lingo46.Size = New System.Drawing.Size(165, 22)
        Me.lingo46.TabIndex = 159
        Me.lingo46.Text = "Full House"
        '
        'spk46
        '
        Me.spk46.Image = My.Resources.Resources.spk
        Me.spk46.Location = New System.Drawing.Point(202, 534)
        Me.spk46.Margin = New System.Windows.Forms.Padding(0)
        Me.spk46.Name = "spk46"
        Me.spk46.Size = New System.Drawing.Size(29, 31)
        Me.spk46.TabIndex = 161
        Me.spk46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk46.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(8, 539)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(24, 16)
        Me.Label50.TabIndex = 160
        Me.Label50.Text = "46"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo45
        '
        Me.lingo45.AllowDrop = True
        Me.lingo45.Location = New System.Drawing.Point(501, 501)
        Me.lingo45.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo45.Name = "lingo45"
        Me.lingo45.Size = New System.Drawing.Size(165, 22)
        Me.lingo45.TabIndex = 156
        Me.lingo45.Text = "Full House"
        '
        'spk45
        '
        Me.spk45.Image = My.Resources.Resources.spk
        Me.spk45.Location = New System.Drawing.Point(668, 500)
        Me.spk45.Margin = New System.Windows.Forms.Padding(0)
        Me.spk45.Name = "spk45"
        Me.spk45.Size = New System.Drawing.Size(29, 31)
        Me.spk45.TabIndex = 158
        Me.spk45.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(472, 505)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(24, 16)
        Me.Label51.TabIndex = 157
        Me.Label51.Text = "45"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo44
        '
        Me.lingo44.AllowDrop = True
        Me.lingo44.Location = New System.Drawing.Point(268, 501)
        Me.lingo44.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo44.Name = "lingo44"
        Me.lingo44.Size = New System.Drawing.Size(165, 22)
        Me.lingo44.TabIndex = 153
        Me.lingo44.Text = "Full House"
        '
        'spk44
        '
        Me.spk44.Image = My.Resources.Resources.spk
        Me.spk44.Location = New System.Drawing.Point(432, 500)
        Me.spk44.Margin = New System.Windows.Forms.Padding(0)
        Me.spk44.Name = "spk44"
        Me.spk44.Size = New System.Drawing.Size(29, 31)
        Me.spk44.TabIndex = 155
        Me.spk44.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(239, 505)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(24, 16)
        Me.Label52.TabIndex = 154
        Me.Label52.Text = "44"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo43
        '
        Me.lingo43.AllowDrop = True
        Me.lingo43.Location = New System.Drawing.Point(38, 501)
        Me.lingo43.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo43.Name = "lingo43"
        Me.lingo43.Size = New System.Drawing.Size(165, 22)
        Me.lingo43.TabIndex = 150
        Me.lingo43.Text = "Full House"
        '
        'spk43
        '
        Me.spk43.Image = My.Resources.Resources.spk
        Me.spk43.Location = New System.Drawing.Point(202, 500)
        Me.spk43.Margin = New System.Windows.Forms.Padding(0)
        Me.spk43.Name = "spk43"
        Me.spk43.Size = New System.Drawing.Size(29, 31)
        Me.spk43.TabIndex = 152
        Me.spk43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk43.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(8, 505)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(24, 16)
        Me.Label53.TabIndex = 151
        Me.Label53.Text = "43"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo42
        '
        Me.lingo42.AllowDrop = True
        Me.lingo42.Location = New System.Drawing.Point(501, 466)
        Me.lingo42.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo42.Name = "lingo42"
        Me.lingo42.Size = New System.Drawing.Size(165, 22)
        Me.lingo42.TabIndex = 147
        Me.lingo42.Text = "Full House"
        '
        'spk42
        '
        Me.spk42.Image = My.Resources.Resources.spk
        Me.spk42.Location = New System.Drawing.Point(668, 465)
        Me.spk42.Margin = New System.Windows.Forms.Padding(0)
        Me.spk42.Name = "spk42"
        Me.spk42.Size = New System.Drawing.Size(29, 31)
        Me.spk42.TabIndex = 149
        Me.spk42.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(472, 470)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(24, 16)
        Me.Label54.TabIndex = 148
        Me.Label54.Text = "42"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo41
        '
        Me.lingo41.AllowDrop = True
        Me.lingo41.Location = New System.Drawing.Point(268, 466)
        Me.lingo41.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo41.Name = "lingo41"
        Me.lingo41.Size = New System.Drawing.Size(165, 22)
        Me.lingo41.TabIndex = 144
        Me.lingo41.Text = "Full House"
        '
        'spk41
        '
        Me.spk41.Image = My.Resources.Resources.spk
        Me.spk41.Location = New System.Drawing.Point(432, 465)
        Me.spk41.Margin = New System.Windows.Forms.Padding(0)
        Me.spk41.Name = "spk41"
        Me.spk41.Size = New System.Drawing.Size(29, 31)
        Me.spk41.TabIndex = 146
        Me.spk41.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(239, 470)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(24, 16)
        Me.Label55.TabIndex = 145
        Me.Label55.Text = "41"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo40
        '
        Me.lingo40.AllowDrop = True
        Me.lingo40.Location = New System.Drawing.Point(38, 466)
        Me.lingo40.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo40.Name = "lingo40"
        Me.lingo40.Size = New System.Drawing.Size(165, 22)
        Me.lingo40.TabIndex = 141
        Me.lingo40.Text = "Full House"
        '
        'spk40
        '
        Me.spk40.Image = My.Resources.Resources.spk
        Me.spk40.Location = New System.Drawing.Point(202, 465)
        Me.spk40.Margin = New System.Windows.Forms.Padding(0)
        Me.spk40.Name = "spk40"
        Me.spk40.Size = New System.Drawing.Size(29, 31)
        Me.spk40.TabIndex = 143
        Me.spk40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk40.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(8, 470)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(24, 16)
        Me.Label56.TabIndex = 142
        Me.Label56.Text = "40"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo39
        '
        Me.lingo39.AllowDrop = True
        Me.lingo39.Location = New System.Drawing.Point(501, 432)
        Me.lingo39.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo39.Name = "lingo39"
        Me.lingo39.Size = New System.Drawing.Size(165, 22)
        Me.lingo39.TabIndex = 138
        Me.lingo39.Text = "Full House"
        '
        'spk39
        '
        Me.spk39.Image = My.Resources.Resources.spk
        Me.spk39.Location = New System.Drawing.Point(668, 431)
        Me.spk39.Margin = New System.Windows.Forms.Padding(0)
        Me.spk39.Name = "spk39"
        Me.spk39.Size = New System.Drawing.Size(29, 31)
        Me.spk39.TabIndex = 140
        Me.spk39.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(472, 436)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(24, 16)
        Me.Label57.TabIndex = 139
        Me.Label57.Text = "39"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo38
        '
        Me.lingo38.AllowDrop = True
        Me.lingo38.Location = New System.Drawing.Point(268, 432)
        Me.lingo38.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo38.Name = "lingo38"
        Me.lingo38.Size = New System.Drawing.Size(165, 22)
        Me.lingo38.TabIndex = 135
        Me.lingo38.Text = "Full House"
        '
        'spk38
        '
        Me.spk38.Image = My.Resources.Resources.spk
        Me.spk38.Location = New System.Drawing.Point(432, 431)
        Me.spk38.Margin = New System.Windows.Forms.Padding(0)
        Me.spk38.Name = "spk38"
        Me.spk38.Size = New System.Drawing.Size(29, 31)
        Me.spk38.TabIndex = 137
        Me.spk38.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(239, 436)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(24, 16)
        Me.Label58.TabIndex = 136
        Me.Label58.Text = "38"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo37
        '
        Me.lingo37.AllowDrop = True
        Me.lingo37.Location = New System.Drawing.Point(38, 432)
        Me.lingo37.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo37.Name = "lingo37"
        Me.lingo37.Size = New System.Drawing.Size(165, 22)
        Me.lingo37.TabIndex = 132
        Me.lingo37.Text = "Full House"
        '
        'spk37
        '
        Me.spk37.Image = My.Resources.Resources.spk
        Me.spk37.Location = New System.Drawing.Point(202, 431)
        Me.spk37.Margin = New System.Windows.Forms.Padding(0)
        Me.spk37.Name = "spk37"
        Me.spk37.Size = New System.Drawing.Size(29, 31)
        Me.spk37.TabIndex = 134
        Me.spk37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk37.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(8, 436)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(24, 16)
        Me.Label59.TabIndex = 133
        Me.Label59.Text = "37"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo36
        '
        Me.lingo36.AllowDrop = True
        Me.lingo36.Location = New System.Drawing.Point(501, 398)
        Me.lingo36.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo36.Name = "lingo36"
        Me.lingo36.Size = New System.Drawing.Size(165, 22)
        Me.lingo36.TabIndex = 129
        Me.lingo36.Text = "Full House"
        '
        'spk36
        '
        Me.spk36.Image = My.Resources.Resources.spk
        Me.spk36.Location = New System.Drawing.Point(668, 396)
        Me.spk36.Margin = New System.Windows.Forms.Padding(0)
        Me.spk36.Name = "spk36"
        Me.spk36.Size = New System.Drawing.Size(29, 31)
        Me.spk36.TabIndex = 131
        Me.spk36.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(472, 401)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(24, 16)
        Me.Label60.TabIndex = 130
        Me.Label60.Text = "36"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo35
        '
        Me.lingo35.AllowDrop = True
        Me.lingo35.Location = New System.Drawing.Point(268, 398)
        Me.lingo35.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo35.Name = "lingo35"
        Me.lingo35.Size = New System.Drawing.Size(165, 22)
        Me.lingo35.TabIndex = 126
        Me.lingo35.Text = "Full House"
        '
        'spk35
        '
        Me.spk35.Image = My.Resources.Resources.spk
        Me.spk35.Location = New System.Drawing.Point(432, 396)
        Me.spk35.Margin = New System.Windows.Forms.Padding(0)
        Me.spk35.Name = "spk35"
        Me.spk35.Size = New System.Drawing.Size(29, 31)
        Me.spk35.TabIndex = 128
        Me.spk35.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(239, 401)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(24, 16)
        Me.Label61.TabIndex = 127
        Me.Label61.Text = "35"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo34
        '
        Me.lingo34.AllowDrop = True
        Me.lingo34.Location = New System.Drawing.Point(38, 398)
    End Sub

End Class
