Partial Class fmOptions
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'lingo34
        '
        Me.lingo34.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo34.Name = "lingo34"
        Me.lingo34.Size = New System.Drawing.Size(165, 22)
        Me.lingo34.TabIndex = 123
        Me.lingo34.Text = "Full House"
        '
        'spk34
        '
        Me.spk34.Image = My.Resources.Resources.spk
        Me.spk34.Location = New System.Drawing.Point(202, 396)
        Me.spk34.Margin = New System.Windows.Forms.Padding(0)
        Me.spk34.Name = "spk34"
        Me.spk34.Size = New System.Drawing.Size(29, 31)
        Me.spk34.TabIndex = 125
        Me.spk34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk34.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(8, 401)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(24, 16)
        Me.Label62.TabIndex = 124
        Me.Label62.Text = "34"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo33
        '
        Me.lingo33.AllowDrop = True
        Me.lingo33.Location = New System.Drawing.Point(501, 362)
        Me.lingo33.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo33.Name = "lingo33"
        Me.lingo33.Size = New System.Drawing.Size(165, 22)
        Me.lingo33.TabIndex = 120
        Me.lingo33.Text = "Full House"
        '
        'spk33
        '
        Me.spk33.Image = My.Resources.Resources.spk
        Me.spk33.Location = New System.Drawing.Point(668, 362)
        Me.spk33.Margin = New System.Windows.Forms.Padding(0)
        Me.spk33.Name = "spk33"
        Me.spk33.Size = New System.Drawing.Size(29, 31)
        Me.spk33.TabIndex = 122
        Me.spk33.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(472, 368)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(24, 16)
        Me.Label63.TabIndex = 121
        Me.Label63.Text = "33"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo32
        '
        Me.lingo32.AllowDrop = True
        Me.lingo32.Location = New System.Drawing.Point(268, 362)
        Me.lingo32.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo32.Name = "lingo32"
        Me.lingo32.Size = New System.Drawing.Size(165, 22)
        Me.lingo32.TabIndex = 117
        Me.lingo32.Text = "Full House"
        '
        'spk32
        '
        Me.spk32.Image = My.Resources.Resources.spk
        Me.spk32.Location = New System.Drawing.Point(432, 362)
        Me.spk32.Margin = New System.Windows.Forms.Padding(0)
        Me.spk32.Name = "spk32"
        Me.spk32.Size = New System.Drawing.Size(29, 31)
        Me.spk32.TabIndex = 119
        Me.spk32.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(239, 368)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(24, 16)
        Me.Label64.TabIndex = 118
        Me.Label64.Text = "32"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo31
        '
        Me.lingo31.AllowDrop = True
        Me.lingo31.Location = New System.Drawing.Point(38, 362)
        Me.lingo31.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo31.Name = "lingo31"
        Me.lingo31.Size = New System.Drawing.Size(165, 22)
        Me.lingo31.TabIndex = 114
        Me.lingo31.Text = "Full House"
        '
        'spk31
        '
        Me.spk31.Image = My.Resources.Resources.spk
        Me.spk31.Location = New System.Drawing.Point(202, 362)
        Me.spk31.Margin = New System.Windows.Forms.Padding(0)
        Me.spk31.Name = "spk31"
        Me.spk31.Size = New System.Drawing.Size(29, 31)
        Me.spk31.TabIndex = 116
        Me.spk31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk31.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(8, 368)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(24, 16)
        Me.Label65.TabIndex = 115
        Me.Label65.Text = "31"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo30
        '
        Me.lingo30.AllowDrop = True
        Me.lingo30.Location = New System.Drawing.Point(501, 329)
        Me.lingo30.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo30.Name = "lingo30"
        Me.lingo30.Size = New System.Drawing.Size(165, 22)
        Me.lingo30.TabIndex = 111
        Me.lingo30.Text = "Full House"
        '
        'spk30
        '
        Me.spk30.Image = My.Resources.Resources.spk
        Me.spk30.Location = New System.Drawing.Point(668, 328)
        Me.spk30.Margin = New System.Windows.Forms.Padding(0)
        Me.spk30.Name = "spk30"
        Me.spk30.Size = New System.Drawing.Size(29, 31)
        Me.spk30.TabIndex = 113
        Me.spk30.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(472, 332)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(24, 16)
        Me.Label66.TabIndex = 112
        Me.Label66.Text = "30"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo29
        '
        Me.lingo29.AllowDrop = True
        Me.lingo29.Location = New System.Drawing.Point(268, 329)
        Me.lingo29.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo29.Name = "lingo29"
        Me.lingo29.Size = New System.Drawing.Size(165, 22)
        Me.lingo29.TabIndex = 108
        Me.lingo29.Text = "Full House"
        '
        'spk29
        '
        Me.spk29.Image = My.Resources.Resources.spk
        Me.spk29.Location = New System.Drawing.Point(432, 328)
        Me.spk29.Margin = New System.Windows.Forms.Padding(0)
        Me.spk29.Name = "spk29"
        Me.spk29.Size = New System.Drawing.Size(29, 31)
        Me.spk29.TabIndex = 110
        Me.spk29.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(239, 332)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(24, 16)
        Me.Label67.TabIndex = 109
        Me.Label67.Text = "29"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo28
        '
        Me.lingo28.AllowDrop = True
        Me.lingo28.Location = New System.Drawing.Point(38, 329)
        Me.lingo28.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo28.Name = "lingo28"
        Me.lingo28.Size = New System.Drawing.Size(165, 22)
        Me.lingo28.TabIndex = 105
        Me.lingo28.Text = "Full House"
        '
        'spk28
        '
        Me.spk28.Image = My.Resources.Resources.spk
        Me.spk28.Location = New System.Drawing.Point(202, 328)
        Me.spk28.Margin = New System.Windows.Forms.Padding(0)
        Me.spk28.Name = "spk28"
        Me.spk28.Size = New System.Drawing.Size(29, 31)
        Me.spk28.TabIndex = 107
        Me.spk28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk28.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(8, 332)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(24, 16)
        Me.Label68.TabIndex = 106
        Me.Label68.Text = "28"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo27
        '
        Me.lingo27.AllowDrop = True
        Me.lingo27.Location = New System.Drawing.Point(501, 294)
        Me.lingo27.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo27.Name = "lingo27"
        Me.lingo27.Size = New System.Drawing.Size(165, 22)
        Me.lingo27.TabIndex = 102
        Me.lingo27.Text = "Full House"
        '
        'spk27
        '
        Me.spk27.Image = My.Resources.Resources.spk
        Me.spk27.Location = New System.Drawing.Point(668, 292)
        Me.spk27.Margin = New System.Windows.Forms.Padding(0)
        Me.spk27.Name = "spk27"
        Me.spk27.Size = New System.Drawing.Size(29, 31)
        Me.spk27.TabIndex = 104
        Me.spk27.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(472, 298)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(24, 16)
        Me.Label69.TabIndex = 103
        Me.Label69.Text = "27"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo26
        '
        Me.lingo26.AllowDrop = True
        Me.lingo26.Location = New System.Drawing.Point(268, 294)
        Me.lingo26.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo26.Name = "lingo26"
        Me.lingo26.Size = New System.Drawing.Size(165, 22)
        Me.lingo26.TabIndex = 99
        Me.lingo26.Text = "Full House"
        '
        'spk26
        '
        Me.spk26.Image = My.Resources.Resources.spk
        Me.spk26.Location = New System.Drawing.Point(432, 292)
        Me.spk26.Margin = New System.Windows.Forms.Padding(0)
        Me.spk26.Name = "spk26"
        Me.spk26.Size = New System.Drawing.Size(29, 31)
        Me.spk26.TabIndex = 101
        Me.spk26.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(239, 298)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(24, 16)
        Me.Label70.TabIndex = 100
        Me.Label70.Text = "26"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo25
        '
        Me.lingo25.AllowDrop = True
        Me.lingo25.Location = New System.Drawing.Point(38, 294)
        Me.lingo25.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo25.Name = "lingo25"
        Me.lingo25.Size = New System.Drawing.Size(165, 22)
        Me.lingo25.TabIndex = 96
        Me.lingo25.Text = "Full House"
        '
        'spk25
        '
        Me.spk25.Image = My.Resources.Resources.spk
        Me.spk25.Location = New System.Drawing.Point(202, 292)
        Me.spk25.Margin = New System.Windows.Forms.Padding(0)
        Me.spk25.Name = "spk25"
        Me.spk25.Size = New System.Drawing.Size(29, 31)
        Me.spk25.TabIndex = 98
        Me.spk25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk25.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(8, 298)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(24, 16)
        Me.Label71.TabIndex = 97
        Me.Label71.Text = "25"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo24
        '
        Me.lingo24.AllowDrop = True
        Me.lingo24.Location = New System.Drawing.Point(501, 260)
        Me.lingo24.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo24.Name = "lingo24"
        Me.lingo24.Size = New System.Drawing.Size(165, 22)
        Me.lingo24.TabIndex = 93
        Me.lingo24.Text = "Full House"
        '
        'spk24
        '
        Me.spk24.Image = My.Resources.Resources.spk
        Me.spk24.Location = New System.Drawing.Point(668, 258)
        Me.spk24.Margin = New System.Windows.Forms.Padding(0)
        Me.spk24.Name = "spk24"
        Me.spk24.Size = New System.Drawing.Size(29, 31)
        Me.spk24.TabIndex = 95
        Me.spk24.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(472, 262)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(24, 16)
        Me.Label36.TabIndex = 94
        Me.Label36.Text = "24"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo23
        '
        Me.lingo23.AllowDrop = True
        Me.lingo23.Location = New System.Drawing.Point(268, 260)
        Me.lingo23.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo23.Name = "lingo23"
        Me.lingo23.Size = New System.Drawing.Size(165, 22)
        Me.lingo23.TabIndex = 90
        Me.lingo23.Text = "Full House"
        '
        'spk23
        '
        Me.spk23.Image = My.Resources.Resources.spk
        Me.spk23.Location = New System.Drawing.Point(432, 258)
        Me.spk23.Margin = New System.Windows.Forms.Padding(0)
        Me.spk23.Name = "spk23"
        Me.spk23.Size = New System.Drawing.Size(29, 31)
        Me.spk23.TabIndex = 92
        Me.spk23.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(239, 262)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(24, 16)
        Me.Label37.TabIndex = 91
        Me.Label37.Text = "23"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo22
        '
        Me.lingo22.AllowDrop = True
        Me.lingo22.Location = New System.Drawing.Point(38, 260)
        Me.lingo22.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo22.Name = "lingo22"
        Me.lingo22.Size = New System.Drawing.Size(165, 22)
        Me.lingo22.TabIndex = 87
        Me.lingo22.Text = "Full House"
        '
        'spk22
        '
        Me.spk22.Image = My.Resources.Resources.spk
        Me.spk22.Location = New System.Drawing.Point(202, 258)
        Me.spk22.Margin = New System.Windows.Forms.Padding(0)
        Me.spk22.Name = "spk22"
        Me.spk22.Size = New System.Drawing.Size(29, 31)
        Me.spk22.TabIndex = 89
        Me.spk22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk22.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(8, 262)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(24, 16)
        Me.Label38.TabIndex = 88
        Me.Label38.Text = "22"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo21
        '
        Me.lingo21.AllowDrop = True
        Me.lingo21.Location = New System.Drawing.Point(501, 225)
        Me.lingo21.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo21.Name = "lingo21"
        Me.lingo21.Size = New System.Drawing.Size(165, 22)
        Me.lingo21.TabIndex = 84
        Me.lingo21.Text = "Full House"
        '
        'spk21
        '
        Me.spk21.Image = My.Resources.Resources.spk
        Me.spk21.Location = New System.Drawing.Point(668, 224)
        Me.spk21.Margin = New System.Windows.Forms.Padding(0)
        Me.spk21.Name = "spk21"
        Me.spk21.Size = New System.Drawing.Size(29, 31)
        Me.spk21.TabIndex = 86
        Me.spk21.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(472, 229)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 16)
        Me.Label39.TabIndex = 85
        Me.Label39.Text = "21"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo20
        '
        Me.lingo20.AllowDrop = True
        Me.lingo20.Location = New System.Drawing.Point(268, 225)
        Me.lingo20.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo20.Name = "lingo20"
        Me.lingo20.Size = New System.Drawing.Size(165, 22)
        Me.lingo20.TabIndex = 81
        Me.lingo20.Text = "Full House"
        '
        'spk20
        '
        Me.spk20.Image = My.Resources.Resources.spk
        Me.spk20.Location = New System.Drawing.Point(432, 224)
        Me.spk20.Margin = New System.Windows.Forms.Padding(0)
        Me.spk20.Name = "spk20"
        Me.spk20.Size = New System.Drawing.Size(29, 31)
        Me.spk20.TabIndex = 83
        Me.spk20.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(239, 229)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(24, 16)
        Me.Label40.TabIndex = 82
        Me.Label40.Text = "20"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo19
        '
        Me.lingo19.AllowDrop = True
        Me.lingo19.Location = New System.Drawing.Point(38, 225)
        Me.lingo19.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo19.Name = "lingo19"
        Me.lingo19.Size = New System.Drawing.Size(165, 22)
        Me.lingo19.TabIndex = 78
        Me.lingo19.Text = "Full House"
        '
        'spk19
        '
        Me.spk19.Image = My.Resources.Resources.spk
        Me.spk19.Location = New System.Drawing.Point(202, 224)
        Me.spk19.Margin = New System.Windows.Forms.Padding(0)
        Me.spk19.Name = "spk19"
        Me.spk19.Size = New System.Drawing.Size(29, 31)
        Me.spk19.TabIndex = 80
        Me.spk19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk19.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(8, 229)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 16)
        Me.Label41.TabIndex = 79
        Me.Label41.Text = "19"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo18
        '
        Me.lingo18.AllowDrop = True
        Me.lingo18.Location = New System.Drawing.Point(501, 191)
        Me.lingo18.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo18.Name = "lingo18"
        Me.lingo18.Size = New System.Drawing.Size(165, 22)
        Me.lingo18.TabIndex = 75
        Me.lingo18.Text = "Full House"
        '
        'spk18
        '
        Me.spk18.Image = My.Resources.Resources.spk
        Me.spk18.Location = New System.Drawing.Point(668, 190)
        Me.spk18.Margin = New System.Windows.Forms.Padding(0)
        Me.spk18.Name = "spk18"
        Me.spk18.Size = New System.Drawing.Size(29, 31)
        Me.spk18.TabIndex = 77
        Me.spk18.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(472, 194)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 16)
        Me.Label42.TabIndex = 76
        Me.Label42.Text = "18"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo17
        '
        Me.lingo17.AllowDrop = True
        Me.lingo17.Location = New System.Drawing.Point(268, 191)
        Me.lingo17.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo17.Name = "lingo17"
        Me.lingo17.Size = New System.Drawing.Size(165, 22)
        Me.lingo17.TabIndex = 72
        Me.lingo17.Text = "Full House"
        '
        'spk17
        '
        Me.spk17.Image = My.Resources.Resources.spk
        Me.spk17.Location = New System.Drawing.Point(432, 190)
        Me.spk17.Margin = New System.Windows.Forms.Padding(0)
        Me.spk17.Name = "spk17"
        Me.spk17.Size = New System.Drawing.Size(29, 31)
        Me.spk17.TabIndex = 74
        Me.spk17.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(239, 194)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(24, 16)
        Me.Label43.TabIndex = 73
        Me.Label43.Text = "17"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo16
        '
        Me.lingo16.AllowDrop = True
        Me.lingo16.Location = New System.Drawing.Point(38, 191)
        Me.lingo16.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo16.Name = "lingo16"
        Me.lingo16.Size = New System.Drawing.Size(165, 22)
        Me.lingo16.TabIndex = 69
        Me.lingo16.Text = "Full House"
        '
        'spk16
        '
        Me.spk16.Image = My.Resources.Resources.spk
        Me.spk16.Location = New System.Drawing.Point(202, 190)
        Me.spk16.Margin = New System.Windows.Forms.Padding(0)
        Me.spk16.Name = "spk16"
        Me.spk16.Size = New System.Drawing.Size(29, 31)
        Me.spk16.TabIndex = 71
        Me.spk16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk16.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(8, 194)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(24, 16)
        Me.Label44.TabIndex = 70
        Me.Label44.Text = "16"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo15
        '
        Me.lingo15.AllowDrop = True
        Me.lingo15.Location = New System.Drawing.Point(501, 156)
        Me.lingo15.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo15.Name = "lingo15"
        Me.lingo15.Size = New System.Drawing.Size(165, 22)
        Me.lingo15.TabIndex = 66
        Me.lingo15.Text = "Full House"
        '
        'spk15
        '
        Me.spk15.Image = My.Resources.Resources.spk
        Me.spk15.Location = New System.Drawing.Point(668, 155)
        Me.spk15.Margin = New System.Windows.Forms.Padding(0)
        Me.spk15.Name = "spk15"
        Me.spk15.Size = New System.Drawing.Size(29, 31)
        Me.spk15.TabIndex = 68
        Me.spk15.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(472, 160)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(24, 16)
        Me.Label45.TabIndex = 67
        Me.Label45.Text = "15"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo14
        '
        Me.lingo14.AllowDrop = True
        Me.lingo14.Location = New System.Drawing.Point(268, 156)
        Me.lingo14.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo14.Name = "lingo14"
        Me.lingo14.Size = New System.Drawing.Size(165, 22)
        Me.lingo14.TabIndex = 63
        Me.lingo14.Text = "Full House"
        '
        'spk14
        '
        Me.spk14.Image = My.Resources.Resources.spk
        Me.spk14.Location = New System.Drawing.Point(432, 155)
        Me.spk14.Margin = New System.Windows.Forms.Padding(0)
        Me.spk14.Name = "spk14"
        Me.spk14.Size = New System.Drawing.Size(29, 31)
        Me.spk14.TabIndex = 65
        Me.spk14.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(239, 160)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(24, 16)
        Me.Label46.TabIndex = 64
        Me.Label46.Text = "14"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo13
        '
        Me.lingo13.AllowDrop = True
        Me.lingo13.Location = New System.Drawing.Point(38, 156)
        Me.lingo13.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo13.Name = "lingo13"
        Me.lingo13.Size = New System.Drawing.Size(165, 22)
        Me.lingo13.TabIndex = 60
        Me.lingo13.Text = "Full House"
        '
        'spk13
        '
        Me.spk13.Image = My.Resources.Resources.spk
        Me.spk13.Location = New System.Drawing.Point(202, 155)
        Me.spk13.Margin = New System.Windows.Forms.Padding(0)
        Me.spk13.Name = "spk13"
        Me.spk13.Size = New System.Drawing.Size(29, 31)
        Me.spk13.TabIndex = 62
        Me.spk13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk13.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(8, 160)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 16)
        Me.Label47.TabIndex = 61
        Me.Label47.Text = "13"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo12
        '
        Me.lingo12.AllowDrop = True
        Me.lingo12.Location = New System.Drawing.Point(501, 122)
        Me.lingo12.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo12.Name = "lingo12"
        Me.lingo12.Size = New System.Drawing.Size(165, 22)
        Me.lingo12.TabIndex = 57
        Me.lingo12.Text = "Full House"
        '
        'spk12
        '
        Me.spk12.Image = My.Resources.Resources.spk
        Me.spk12.Location = New System.Drawing.Point(668, 121)
        Me.spk12.Margin = New System.Windows.Forms.Padding(0)
        Me.spk12.Name = "spk12"
        Me.spk12.Size = New System.Drawing.Size(29, 31)
        Me.spk12.TabIndex = 59
        Me.spk12.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(472, 126)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 16)
        Me.Label30.TabIndex = 58
        Me.Label30.Text = "12"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo11
        '
        Me.lingo11.AllowDrop = True
        Me.lingo11.Location = New System.Drawing.Point(268, 122)
        Me.lingo11.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo11.Name = "lingo11"
        Me.lingo11.Size = New System.Drawing.Size(165, 22)
        Me.lingo11.TabIndex = 54
        Me.lingo11.Text = "Full House"
        '
        'spk11
        '
        Me.spk11.Image = My.Resources.Resources.spk
        Me.spk11.Location = New System.Drawing.Point(432, 121)
        Me.spk11.Margin = New System.Windows.Forms.Padding(0)
        Me.spk11.Name = "spk11"
        Me.spk11.Size = New System.Drawing.Size(29, 31)
        Me.spk11.TabIndex = 56
        Me.spk11.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(239, 126)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 16)
        Me.Label31.TabIndex = 55
        Me.Label31.Text = "11"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo10
        '
        Me.lingo10.AllowDrop = True
        Me.lingo10.Location = New System.Drawing.Point(38, 122)
        Me.lingo10.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo10.Name = "lingo10"
        Me.lingo10.Size = New System.Drawing.Size(165, 22)
        Me.lingo10.TabIndex = 51
        Me.lingo10.Text = "Full House"
        '
        'spk10
        '
        Me.spk10.Image = My.Resources.Resources.spk
        Me.spk10.Location = New System.Drawing.Point(202, 121)
        Me.spk10.Margin = New System.Windows.Forms.Padding(0)
        Me.spk10.Name = "spk10"
        Me.spk10.Size = New System.Drawing.Size(29, 31)
        Me.spk10.TabIndex = 53
        Me.spk10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk10.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(8, 126)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(24, 16)
        Me.Label32.TabIndex = 52
        Me.Label32.Text = "10"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo09
        '
        Me.lingo09.AllowDrop = True
        Me.lingo09.Location = New System.Drawing.Point(501, 88)
        Me.lingo09.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo09.Name = "lingo09"
        Me.lingo09.Size = New System.Drawing.Size(165, 22)
        Me.lingo09.TabIndex = 48
        Me.lingo09.Text = "Full House"
        '
        'spk09
        '
        Me.spk09.Image = My.Resources.Resources.spk
        Me.spk09.Location = New System.Drawing.Point(668, 86)
        Me.spk09.Margin = New System.Windows.Forms.Padding(0)
        Me.spk09.Name = "spk09"
        Me.spk09.Size = New System.Drawing.Size(29, 31)
        Me.spk09.TabIndex = 50
        Me.spk09.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(472, 91)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 16)
        Me.Label33.TabIndex = 49
        Me.Label33.Text = "09"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo08
        '
        Me.lingo08.AllowDrop = True
        Me.lingo08.Location = New System.Drawing.Point(268, 88)
        Me.lingo08.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo08.Name = "lingo08"
        Me.lingo08.Size = New System.Drawing.Size(165, 22)
        Me.lingo08.TabIndex = 45
        Me.lingo08.Text = "Full House"
        '
        'spk08
        '
        Me.spk08.Image = My.Resources.Resources.spk
        Me.spk08.Location = New System.Drawing.Point(432, 86)
        Me.spk08.Margin = New System.Windows.Forms.Padding(0)
        Me.spk08.Name = "spk08"
        Me.spk08.Size = New System.Drawing.Size(29, 31)
        Me.spk08.TabIndex = 47
        Me.spk08.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(239, 91)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 16)
        Me.Label34.TabIndex = 46
        Me.Label34.Text = "08"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo07
        '
        Me.lingo07.AllowDrop = True
        Me.lingo07.Location = New System.Drawing.Point(38, 88)
        Me.lingo07.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo07.Name = "lingo07"
        Me.lingo07.Size = New System.Drawing.Size(165, 22)
        Me.lingo07.TabIndex = 42
        Me.lingo07.Text = "Full House"
        '
        'spk07
        '
        Me.spk07.Image = My.Resources.Resources.spk
        Me.spk07.Location = New System.Drawing.Point(202, 86)
        Me.spk07.Margin = New System.Windows.Forms.Padding(0)
        Me.spk07.Name = "spk07"
        Me.spk07.Size = New System.Drawing.Size(29, 31)
        Me.spk07.TabIndex = 44
        Me.spk07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk07.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(8, 91)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(24, 16)
        Me.Label35.TabIndex = 43
        Me.Label35.Text = "07"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo06
        '
        Me.lingo06.AllowDrop = True
        Me.lingo06.Location = New System.Drawing.Point(501, 52)
        Me.lingo06.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo06.Name = "lingo06"
        Me.lingo06.Size = New System.Drawing.Size(165, 22)
        Me.lingo06.TabIndex = 39
        Me.lingo06.Text = "Full House"
        '
        'spk06
        '
        Me.spk06.Image = My.Resources.Resources.spk
        Me.spk06.Location = New System.Drawing.Point(668, 52)
        Me.spk06.Margin = New System.Windows.Forms.Padding(0)
        Me.spk06.Name = "spk06"
        Me.spk06.Size = New System.Drawing.Size(29, 31)
        Me.spk06.TabIndex = 41
        Me.spk06.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(472, 58)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 16)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "06"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo05
        '
        Me.lingo05.AllowDrop = True
        Me.lingo05.Location = New System.Drawing.Point(268, 52)
        Me.lingo05.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo05.Name = "lingo05"
        Me.lingo05.Size = New System.Drawing.Size(165, 22)
        Me.lingo05.TabIndex = 36
        Me.lingo05.Text = "Full House"
        '
        'spk05
        '
        Me.spk05.Image = My.Resources.Resources.spk
        Me.spk05.Location = New System.Drawing.Point(432, 52)
        Me.spk05.Margin = New System.Windows.Forms.Padding(0)
        Me.spk05.Name = "spk05"
        Me.spk05.Size = New System.Drawing.Size(29, 31)
        Me.spk05.TabIndex = 38
        Me.spk05.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(239, 58)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(24, 16)
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "05"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo04
        '
        Me.lingo04.AllowDrop = True
        Me.lingo04.Location = New System.Drawing.Point(38, 52)
        Me.lingo04.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo04.Name = "lingo04"
        Me.lingo04.Size = New System.Drawing.Size(165, 22)
        Me.lingo04.TabIndex = 33
        Me.lingo04.Text = "Full House"
        '
        'spk04
        '
        Me.spk04.Image = My.Resources.Resources.spk
        Me.spk04.Location = New System.Drawing.Point(202, 52)
        Me.spk04.Margin = New System.Windows.Forms.Padding(0)
        Me.spk04.Name = "spk04"
        Me.spk04.Size = New System.Drawing.Size(29, 31)
        Me.spk04.TabIndex = 35
        Me.spk04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk04.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(8, 58)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(24, 16)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "04"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo03
        '
        Me.lingo03.AllowDrop = True
        Me.lingo03.Location = New System.Drawing.Point(501, 18)
        Me.lingo03.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo03.Name = "lingo03"
        Me.lingo03.Size = New System.Drawing.Size(165, 22)
        Me.lingo03.TabIndex = 30
        Me.lingo03.Text = "Full House"
        '
        'spk03
        '
        Me.spk03.Image = My.Resources.Resources.spk
        Me.spk03.Location = New System.Drawing.Point(668, 18)
        Me.spk03.Margin = New System.Windows.Forms.Padding(0)
        Me.spk03.Name = "spk03"
        Me.spk03.Size = New System.Drawing.Size(29, 31)
        Me.spk03.TabIndex = 32
        Me.spk03.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(472, 22)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 16)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "03"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo02
        '
        Me.lingo02.AllowDrop = True
        Me.lingo02.Location = New System.Drawing.Point(268, 18)
        Me.lingo02.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo02.Name = "lingo02"
        Me.lingo02.Size = New System.Drawing.Size(165, 22)
        Me.lingo02.TabIndex = 27
        Me.lingo02.Text = "Full House"
        '
        'spk02
        '
        Me.spk02.Image = My.Resources.Resources.spk
        Me.spk02.Location = New System.Drawing.Point(432, 18)
        Me.spk02.Margin = New System.Windows.Forms.Padding(0)
        Me.spk02.Name = "spk02"
    End Sub

End Class
