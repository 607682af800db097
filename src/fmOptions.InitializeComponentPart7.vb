Partial Class fmOptions
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmOptions))
        Me.spk02.Size = New System.Drawing.Size(29, 31)
        Me.spk02.TabIndex = 29
        Me.spk02.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(239, 22)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 16)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "02"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo01
        '
        Me.lingo01.AllowDrop = True
        Me.lingo01.Location = New System.Drawing.Point(38, 18)
        Me.lingo01.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo01.Name = "lingo01"
        Me.lingo01.Size = New System.Drawing.Size(165, 22)
        Me.lingo01.TabIndex = 22
        Me.lingo01.Text = "Full House"
        '
        'spk01
        '
        Me.spk01.Image = My.Resources.Resources.spk
        Me.spk01.Location = New System.Drawing.Point(202, 18)
        Me.spk01.Margin = New System.Windows.Forms.Padding(0)
        Me.spk01.Name = "spk01"
        Me.spk01.Size = New System.Drawing.Size(29, 31)
        Me.spk01.TabIndex = 26
        Me.spk01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk01.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(8, 22)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 16)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "01"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RichTextBox14
        '
        Me.RichTextBox14.BackColor = System.Drawing.Color.SandyBrown
        Me.RichTextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox14.Location = New System.Drawing.Point(8, 574)
        Me.RichTextBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox14.Name = "RichTextBox14"
        Me.RichTextBox14.ReadOnly = True
        Me.RichTextBox14.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox14.Size = New System.Drawing.Size(768, 44)
        Me.RichTextBox14.TabIndex = 14
        Me.RichTextBox14.Text = "Running Bingo will replace the existing settings for Last Man Standing and will " & _
    "turn off prizes for third, fourth & fifth if these are set to on."
        '
        'RichTextBox13
        '
        Me.RichTextBox13.BackColor = System.Drawing.Color.SandyBrown
        Me.RichTextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox13.Location = New System.Drawing.Point(8, 199)
        Me.RichTextBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox13.Name = "RichTextBox13"
        Me.RichTextBox13.ReadOnly = True
        Me.RichTextBox13.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox13.Size = New System.Drawing.Size(768, 72)
        Me.RichTextBox13.TabIndex = 13
        Me.RichTextBox13.Text = resources.GetString("RichTextBox13.Text")
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.TextBox34)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.White
        Me.GroupBox13.Location = New System.Drawing.Point(336, 118)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Size = New System.Drawing.Size(308, 69)
        Me.GroupBox13.TabIndex = 12
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "2nd Prize"
        '
        'TextBox34
        '
        Me.TextBox34.AllowDrop = True
        Me.TextBox34.Location = New System.Drawing.Point(22, 26)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(265, 22)
        Me.TextBox34.TabIndex = 0
        Me.TextBox34.Text = "eg, Bullseye"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TextBox33)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.White
        Me.GroupBox12.Location = New System.Drawing.Point(8, 118)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Size = New System.Drawing.Size(308, 69)
        Me.GroupBox12.TabIndex = 10
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "1st Prize"
        '
        'TextBox33
        '
        Me.TextBox33.AllowDrop = True
        Me.TextBox33.Location = New System.Drawing.Point(22, 26)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(265, 22)
        Me.TextBox33.TabIndex = 0
        Me.TextBox33.Text = "Full House"
        '
        'RichTextBox11
        '
        Me.RichTextBox11.BackColor = System.Drawing.Color.SandyBrown
        Me.RichTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox11.Location = New System.Drawing.Point(8, 81)
        Me.RichTextBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.ReadOnly = True
        Me.RichTextBox11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox11.Size = New System.Drawing.Size(768, 31)
        Me.RichTextBox11.TabIndex = 9
        Me.RichTextBox11.Text = "Select the Bingo game you would like to run, either a 75 Ball (US Style) or 90 Ba" & _
    "ll (UK Style)."
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckBox48)
        Me.GroupBox8.Controls.Add(Me.RadioButton7)
        Me.GroupBox8.Controls.Add(Me.RadioButton8)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.White
        Me.GroupBox8.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Size = New System.Drawing.Size(768, 65)
        Me.GroupBox8.TabIndex = 8
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Game"
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox48.ForeColor = System.Drawing.Color.White
        Me.CheckBox48.Location = New System.Drawing.Point(328, 28)
        Me.CheckBox48.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(298, 20)
        Me.CheckBox48.TabIndex = 3
        Me.CheckBox48.Text = "Speed up the Draw (Sounds Effects Off)"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.ForeColor = System.Drawing.Color.White
        Me.RadioButton7.Location = New System.Drawing.Point(19, 28)
        Me.RadioButton7.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(73, 20)
        Me.RadioButton7.TabIndex = 0
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "75 Ball"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.ForeColor = System.Drawing.Color.White
        Me.RadioButton8.Location = New System.Drawing.Point(171, 28)
        Me.RadioButton8.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(73, 20)
        Me.RadioButton8.TabIndex = 1
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "90 Ball"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'OptAut
        '
        Me.OptAut.BackColor = System.Drawing.Color.Chocolate
        Me.OptAut.Controls.Add(Me.RichTextBox9)
        Me.OptAut.Controls.Add(Me.GroupBox6)
        Me.OptAut.Location = New System.Drawing.Point(4, 22)
        Me.OptAut.Margin = New System.Windows.Forms.Padding(4)
        Me.OptAut.Name = "OptAut"
        Me.OptAut.Padding = New System.Windows.Forms.Padding(4)
        Me.OptAut.Size = New System.Drawing.Size(787, 632)
        Me.OptAut.TabIndex = 4
        Me.OptAut.Text = "Auto Schedule"
        '
        'RichTextBox9
        '
        Me.RichTextBox9.BackColor = System.Drawing.Color.SandyBrown
        Me.RichTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox9.Location = New System.Drawing.Point(8, 526)
        Me.RichTextBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.ReadOnly = True
        Me.RichTextBox9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RichTextBox9.Size = New System.Drawing.Size(768, 92)
        Me.RichTextBox9.TabIndex = 29
        Me.RichTextBox9.Text = resources.GetString("RichTextBox9.Text")
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label120)
        Me.GroupBox6.Controls.Add(Me.Button22)
        Me.GroupBox6.Controls.Add(Me.TextBox76)
        Me.GroupBox6.Controls.Add(Me.Label121)
        Me.GroupBox6.Controls.Add(Me.ComboBox15)
        Me.GroupBox6.Controls.Add(Me.TextBox77)
        Me.GroupBox6.Controls.Add(Me.CheckBox79)
        Me.GroupBox6.Controls.Add(Me.CheckBox80)
        Me.GroupBox6.Controls.Add(Me.CheckBox81)
        Me.GroupBox6.Controls.Add(Me.CheckBox82)
        Me.GroupBox6.Controls.Add(Me.CheckBox83)
        Me.GroupBox6.Controls.Add(Me.TextBox78)
        Me.GroupBox6.Controls.Add(Me.TextBox79)
        Me.GroupBox6.Controls.Add(Me.TextBox80)
        Me.GroupBox6.Controls.Add(Me.TextBox81)
        Me.GroupBox6.Controls.Add(Me.ComboBox14)
        Me.GroupBox6.Controls.Add(Me.Label118)
        Me.GroupBox6.Controls.Add(Me.Button21)
        Me.GroupBox6.Controls.Add(Me.TextBox70)
        Me.GroupBox6.Controls.Add(Me.Label119)
        Me.GroupBox6.Controls.Add(Me.ComboBox13)
        Me.GroupBox6.Controls.Add(Me.TextBox71)
        Me.GroupBox6.Controls.Add(Me.CheckBox74)
        Me.GroupBox6.Controls.Add(Me.CheckBox75)
        Me.GroupBox6.Controls.Add(Me.CheckBox76)
        Me.GroupBox6.Controls.Add(Me.CheckBox77)
        Me.GroupBox6.Controls.Add(Me.CheckBox78)
        Me.GroupBox6.Controls.Add(Me.TextBox72)
        Me.GroupBox6.Controls.Add(Me.TextBox73)
        Me.GroupBox6.Controls.Add(Me.TextBox74)
        Me.GroupBox6.Controls.Add(Me.TextBox75)
        Me.GroupBox6.Controls.Add(Me.ComboBox12)
        Me.GroupBox6.Controls.Add(Me.Label116)
        Me.GroupBox6.Controls.Add(Me.Button20)
        Me.GroupBox6.Controls.Add(Me.TextBox64)
        Me.GroupBox6.Controls.Add(Me.Label117)
        Me.GroupBox6.Controls.Add(Me.ComboBox11)
        Me.GroupBox6.Controls.Add(Me.TextBox65)
        Me.GroupBox6.Controls.Add(Me.CheckBox69)
        Me.GroupBox6.Controls.Add(Me.CheckBox70)
        Me.GroupBox6.Controls.Add(Me.CheckBox71)
        Me.GroupBox6.Controls.Add(Me.CheckBox72)
        Me.GroupBox6.Controls.Add(Me.CheckBox73)
        Me.GroupBox6.Controls.Add(Me.TextBox66)
        Me.GroupBox6.Controls.Add(Me.TextBox67)
        Me.GroupBox6.Controls.Add(Me.TextBox68)
        Me.GroupBox6.Controls.Add(Me.TextBox69)
        Me.GroupBox6.Controls.Add(Me.ComboBox10)
        Me.GroupBox6.Controls.Add(Me.Label115)
        Me.GroupBox6.Controls.Add(Me.Button19)
        Me.GroupBox6.Controls.Add(Me.TextBox63)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.ComboBox9)
        Me.GroupBox6.Controls.Add(Me.TextBox58)
        Me.GroupBox6.Controls.Add(Me.CheckBox64)
        Me.GroupBox6.Controls.Add(Me.CheckBox65)
        Me.GroupBox6.Controls.Add(Me.CheckBox66)
        Me.GroupBox6.Controls.Add(Me.CheckBox67)
        Me.GroupBox6.Controls.Add(Me.CheckBox68)
        Me.GroupBox6.Controls.Add(Me.TextBox59)
        Me.GroupBox6.Controls.Add(Me.TextBox60)
        Me.GroupBox6.Controls.Add(Me.TextBox61)
        Me.GroupBox6.Controls.Add(Me.TextBox62)
        Me.GroupBox6.Controls.Add(Me.ComboBox8)
        Me.GroupBox6.Controls.Add(Me.CheckBox35)
        Me.GroupBox6.Controls.Add(Me.CheckBox36)
        Me.GroupBox6.Controls.Add(Me.CheckBox37)
        Me.GroupBox6.Controls.Add(Me.CheckBox38)
        Me.GroupBox6.Controls.Add(Me.CheckBox39)
        Me.GroupBox6.Controls.Add(Me.ComboBox4)
        Me.GroupBox6.Controls.Add(Me.CheckBox40)
        Me.GroupBox6.Controls.Add(Me.CheckBox41)
        Me.GroupBox6.Controls.Add(Me.CheckBox42)
        Me.GroupBox6.Controls.Add(Me.CheckBox10)
        Me.GroupBox6.Controls.Add(Me.CheckBox20)
        Me.GroupBox6.Controls.Add(Me.CheckBox11)
        Me.GroupBox6.Controls.Add(Me.CheckBox27)
        Me.GroupBox6.Controls.Add(Me.CheckBox33)
        Me.GroupBox6.Controls.Add(Me.CheckBox19)
        Me.GroupBox6.Controls.Add(Me.CheckBox12)
        Me.GroupBox6.Controls.Add(Me.CheckBox21)
        Me.GroupBox6.Controls.Add(Me.CheckBox26)
        Me.GroupBox6.Controls.Add(Me.CheckBox18)
        Me.GroupBox6.Controls.Add(Me.ComboBox5)
        Me.GroupBox6.Controls.Add(Me.CheckBox28)
        Me.GroupBox6.Controls.Add(Me.CheckBox32)
        Me.GroupBox6.Controls.Add(Me.CheckBox17)
        Me.GroupBox6.Controls.Add(Me.ComboBox6)
        Me.GroupBox6.Controls.Add(Me.CheckBox22)
        Me.GroupBox6.Controls.Add(Me.CheckBox25)
        Me.GroupBox6.Controls.Add(Me.CheckBox16)
        Me.GroupBox6.Controls.Add(Me.ComboBox7)
        Me.GroupBox6.Controls.Add(Me.CheckBox29)
        Me.GroupBox6.Controls.Add(Me.CheckBox31)
        Me.GroupBox6.Controls.Add(Me.CheckBox15)
        Me.GroupBox6.Controls.Add(Me.CheckBox23)
        Me.GroupBox6.Controls.Add(Me.CheckBox24)
        Me.GroupBox6.Controls.Add(Me.CheckBox14)
        Me.GroupBox6.Controls.Add(Me.CheckBox13)
        Me.GroupBox6.Controls.Add(Me.CheckBox30)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        Me.GroupBox6.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(768, 511)
        Me.GroupBox6.TabIndex = 28
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Options"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Location = New System.Drawing.Point(32, 476)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(110, 16)
        Me.Label120.TabIndex = 98
        Me.Label120.Text = "Members File :"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button22.Location = New System.Drawing.Point(714, 474)
        Me.Button22.Margin = New System.Windows.Forms.Padding(4)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(40, 30)
        Me.Button22.TabIndex = 100
        Me.Button22.Text = "..."
        Me.Button22.UseVisualStyleBackColor = True
        '
        'TextBox76
        '
        Me.TextBox76.AllowDrop = True
        Me.TextBox76.Location = New System.Drawing.Point(188, 475)
        Me.TextBox76.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(522, 22)
        Me.TextBox76.TabIndex = 99
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Location = New System.Drawing.Point(508, 449)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(64, 16)
        Me.Label121.TabIndex = 96
        Me.Label121.Text = "Theme :"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"Aussie Rules", "Baseball", "Golf", "Halloween", "Jazz", "Lawn Bowls", "Rainbow", "Rapid", "Sci-Fi"})
        Me.ComboBox15.Location = New System.Drawing.Point(594, 444)
        Me.ComboBox15.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(160, 24)
        Me.ComboBox15.Sorted = True
        Me.ComboBox15.TabIndex = 97
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(102, 418)
        Me.TextBox77.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(159, 22)
        Me.TextBox77.TabIndex = 87
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox79.ForeColor = System.Drawing.Color.White
        Me.CheckBox79.Location = New System.Drawing.Point(38, 420)
        Me.CheckBox79.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(47, 20)
        Me.CheckBox79.TabIndex = 86
        Me.CheckBox79.Text = "1st"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox80.ForeColor = System.Drawing.Color.White
        Me.CheckBox80.Location = New System.Drawing.Point(276, 418)
        Me.CheckBox80.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(52, 20)
        Me.CheckBox80.TabIndex = 88
        Me.CheckBox80.Text = "2nd"
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox81.ForeColor = System.Drawing.Color.White
        Me.CheckBox81.Location = New System.Drawing.Point(528, 420)
        Me.CheckBox81.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(49, 20)
        Me.CheckBox81.TabIndex = 90
        Me.CheckBox81.Text = "3rd"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox82.ForeColor = System.Drawing.Color.White
        Me.CheckBox82.Location = New System.Drawing.Point(38, 448)
        Me.CheckBox82.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(47, 20)
        Me.CheckBox82.TabIndex = 92
        Me.CheckBox82.Text = "4th"
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox83.ForeColor = System.Drawing.Color.White
        Me.CheckBox83.Location = New System.Drawing.Point(276, 448)
        Me.CheckBox83.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(47, 20)
        Me.CheckBox83.TabIndex = 94
        Me.CheckBox83.Text = "5th"
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(348, 416)
        Me.TextBox78.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(159, 22)
        Me.TextBox78.TabIndex = 89
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(595, 416)
        Me.TextBox79.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(159, 22)
        Me.TextBox79.TabIndex = 91
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(102, 446)
        Me.TextBox80.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(159, 22)
        Me.TextBox80.TabIndex = 93
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(348, 446)
        Me.TextBox81.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(159, 22)
        Me.TextBox81.TabIndex = 95
        '
        'ComboBox14
        '
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"Bingo", "Members Draw", "Raffle Draw", "Reverse Raffle"})
        Me.ComboBox14.Location = New System.Drawing.Point(102, 385)
        Me.ComboBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(328, 24)
        Me.ComboBox14.Sorted = True
        Me.ComboBox14.TabIndex = 85
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.Location = New System.Drawing.Point(32, 358)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(110, 16)
        Me.Label118.TabIndex = 82
        Me.Label118.Text = "Members File :"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button21.Location = New System.Drawing.Point(714, 354)
        Me.Button21.Margin = New System.Windows.Forms.Padding(4)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(40, 30)
        Me.Button21.TabIndex = 84
        Me.Button21.Text = "..."
        Me.Button21.UseVisualStyleBackColor = True
        '
        'TextBox70
        '
        Me.TextBox70.AllowDrop = True
        Me.TextBox70.Location = New System.Drawing.Point(188, 356)
        Me.TextBox70.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(522, 22)
        Me.TextBox70.TabIndex = 83
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Location = New System.Drawing.Point(508, 330)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(64, 16)
        Me.Label119.TabIndex = 80
        Me.Label119.Text = "Theme :"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox13
        '
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"Aussie Rules", "Baseball", "Golf", "Halloween", "Jazz", "Lawn Bowls", "Rainbow", "Rapid", "Sci-Fi"})
        Me.ComboBox13.Location = New System.Drawing.Point(594, 325)
        Me.ComboBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(160, 24)
        Me.ComboBox13.Sorted = True
        Me.ComboBox13.TabIndex = 81
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(102, 298)
        Me.TextBox71.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(159, 22)
        Me.TextBox71.TabIndex = 71
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox74.ForeColor = System.Drawing.Color.White
        Me.CheckBox74.Location = New System.Drawing.Point(38, 300)
        Me.CheckBox74.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(47, 20)
        Me.CheckBox74.TabIndex = 70
        Me.CheckBox74.Text = "1st"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox75.ForeColor = System.Drawing.Color.White
        Me.CheckBox75.Location = New System.Drawing.Point(276, 299)
        Me.CheckBox75.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(52, 20)
        Me.CheckBox75.TabIndex = 72
        Me.CheckBox75.Text = "2nd"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox76.ForeColor = System.Drawing.Color.White
        Me.CheckBox76.Location = New System.Drawing.Point(528, 300)
        Me.CheckBox76.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(49, 20)
        Me.CheckBox76.TabIndex = 74
        Me.CheckBox76.Text = "3rd"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox77.ForeColor = System.Drawing.Color.White
        Me.CheckBox77.Location = New System.Drawing.Point(38, 329)
        Me.CheckBox77.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(47, 20)
        Me.CheckBox77.TabIndex = 76
        Me.CheckBox77.Text = "4th"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox78.ForeColor = System.Drawing.Color.White
        Me.CheckBox78.Location = New System.Drawing.Point(276, 329)
        Me.CheckBox78.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(47, 20)
        Me.CheckBox78.TabIndex = 78
        Me.CheckBox78.Text = "5th"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(348, 298)
        Me.TextBox72.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(159, 22)
        Me.TextBox72.TabIndex = 73
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(595, 298)
        Me.TextBox73.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(159, 22)
        Me.TextBox73.TabIndex = 75
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(102, 326)
        Me.TextBox74.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(159, 22)
        Me.TextBox74.TabIndex = 77
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(348, 326)
        Me.TextBox75.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(159, 22)
        Me.TextBox75.TabIndex = 79
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"Bingo", "Members Draw", "Raffle Draw", "Reverse Raffle"})
        Me.ComboBox12.Location = New System.Drawing.Point(102, 266)
        Me.ComboBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(328, 24)
        Me.ComboBox12.Sorted = True
        Me.ComboBox12.TabIndex = 69
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Location = New System.Drawing.Point(32, 238)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(110, 16)
        Me.Label116.TabIndex = 66
        Me.Label116.Text = "Members File :"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button20.Location = New System.Drawing.Point(714, 235)
        Me.Button20.Margin = New System.Windows.Forms.Padding(4)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(40, 30)
        Me.Button20.TabIndex = 68
        Me.Button20.Text = "..."
        Me.Button20.UseVisualStyleBackColor = True
        '
        'TextBox64
        '
        Me.TextBox64.AllowDrop = True
        Me.TextBox64.Location = New System.Drawing.Point(188, 236)
        Me.TextBox64.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(522, 22)
        Me.TextBox64.TabIndex = 67
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Location = New System.Drawing.Point(508, 210)
        Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(64, 16)
        Me.Label117.TabIndex = 64
        Me.Label117.Text = "Theme :"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"Aussie Rules", "Baseball", "Golf", "Halloween", "Jazz", "Lawn Bowls", "Rainbow", "Rapid", "Sci-Fi"})
        Me.ComboBox11.Location = New System.Drawing.Point(594, 206)
        Me.ComboBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(160, 24)
        Me.ComboBox11.Sorted = True
        Me.ComboBox11.TabIndex = 65
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(102, 178)
        Me.TextBox65.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(159, 22)
        Me.TextBox65.TabIndex = 55
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox69.ForeColor = System.Drawing.Color.White
        Me.CheckBox69.Location = New System.Drawing.Point(38, 181)
        Me.CheckBox69.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(47, 20)
        Me.CheckBox69.TabIndex = 54
        Me.CheckBox69.Text = "1st"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox70.ForeColor = System.Drawing.Color.White
        Me.CheckBox70.Location = New System.Drawing.Point(276, 180)
        Me.CheckBox70.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(52, 20)
        Me.CheckBox70.TabIndex = 56
        Me.CheckBox70.Text = "2nd"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox71.ForeColor = System.Drawing.Color.White
        Me.CheckBox71.Location = New System.Drawing.Point(528, 181)
        Me.CheckBox71.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(49, 20)
        Me.CheckBox71.TabIndex = 58
        Me.CheckBox71.Text = "3rd"
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox72.ForeColor = System.Drawing.Color.White
        Me.CheckBox72.Location = New System.Drawing.Point(38, 209)
        Me.CheckBox72.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(47, 20)
        Me.CheckBox72.TabIndex = 60
        Me.CheckBox72.Text = "4th"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox73.ForeColor = System.Drawing.Color.White
        Me.CheckBox73.Location = New System.Drawing.Point(276, 209)
        Me.CheckBox73.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(47, 20)
        Me.CheckBox73.TabIndex = 62
        Me.CheckBox73.Text = "5th"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(348, 178)
        Me.TextBox66.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(159, 22)
        Me.TextBox66.TabIndex = 57
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(595, 178)
        Me.TextBox67.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(159, 22)
        Me.TextBox67.TabIndex = 59
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(102, 208)
        Me.TextBox68.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(159, 22)
        Me.TextBox68.TabIndex = 61
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(348, 208)
        Me.TextBox69.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(159, 22)
        Me.TextBox69.TabIndex = 63
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"Bingo", "Members Draw", "Raffle Draw", "Reverse Raffle"})
        Me.ComboBox10.Location = New System.Drawing.Point(102, 146)
        Me.ComboBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(328, 24)
        Me.ComboBox10.Sorted = True
        Me.ComboBox10.TabIndex = 53
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Location = New System.Drawing.Point(32, 119)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(110, 16)
        Me.Label115.TabIndex = 50
        Me.Label115.Text = "Members File :"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button19.Location = New System.Drawing.Point(714, 116)
        Me.Button19.Margin = New System.Windows.Forms.Padding(4)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(40, 30)
        Me.Button19.TabIndex = 52
        Me.Button19.Text = "..."
        Me.Button19.UseVisualStyleBackColor = True
        '
        'TextBox63
        '
        Me.TextBox63.AllowDrop = True
        Me.TextBox63.Location = New System.Drawing.Point(188, 118)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(522, 22)
        Me.TextBox63.TabIndex = 51
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(508, 92)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Theme :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Aussie Rules", "Baseball", "Golf", "Halloween", "Jazz", "Lawn Bowls", "Rainbow", "Rapid", "Sci-Fi"})
        Me.ComboBox9.Location = New System.Drawing.Point(594, 88)
        Me.ComboBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(160, 24)
        Me.ComboBox9.Sorted = True
        Me.ComboBox9.TabIndex = 49
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(102, 60)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(159, 22)
        Me.TextBox58.TabIndex = 39
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox64.ForeColor = System.Drawing.Color.White
        Me.CheckBox64.Location = New System.Drawing.Point(38, 62)
        Me.CheckBox64.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(47, 20)
        Me.CheckBox64.TabIndex = 38
        Me.CheckBox64.Text = "1st"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox65.ForeColor = System.Drawing.Color.White
        Me.CheckBox65.Location = New System.Drawing.Point(276, 62)
        Me.CheckBox65.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox65.Name = "CheckBox65"
    End Sub
End Class
