Partial Class fmOptions
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmOptions))
        '
        'CheckBox65
        '
        Me.CheckBox65.Size = New System.Drawing.Size(52, 20)
        Me.CheckBox65.TabIndex = 40
        Me.CheckBox65.Text = "2nd"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox66.ForeColor = System.Drawing.Color.White
        Me.CheckBox66.Location = New System.Drawing.Point(528, 62)
        Me.CheckBox66.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(49, 20)
        Me.CheckBox66.TabIndex = 42
        Me.CheckBox66.Text = "3rd"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox67.ForeColor = System.Drawing.Color.White
        Me.CheckBox67.Location = New System.Drawing.Point(38, 91)
        Me.CheckBox67.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(47, 20)
        Me.CheckBox67.TabIndex = 44
        Me.CheckBox67.Text = "4th"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox68.ForeColor = System.Drawing.Color.White
        Me.CheckBox68.Location = New System.Drawing.Point(276, 91)
        Me.CheckBox68.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(47, 20)
        Me.CheckBox68.TabIndex = 46
        Me.CheckBox68.Text = "5th"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(348, 59)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(159, 22)
        Me.TextBox59.TabIndex = 41
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(595, 59)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(159, 22)
        Me.TextBox60.TabIndex = 43
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(102, 89)
        Me.TextBox61.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(159, 22)
        Me.TextBox61.TabIndex = 45
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(348, 89)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(159, 22)
        Me.TextBox62.TabIndex = 47
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Bingo", "Members Draw", "Raffle Draw", "Reverse Raffle"})
        Me.ComboBox8.Location = New System.Drawing.Point(102, 28)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(328, 24)
        Me.ComboBox8.Sorted = True
        Me.ComboBox8.TabIndex = 37
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox35.ForeColor = System.Drawing.Color.White
        Me.CheckBox35.Location = New System.Drawing.Point(449, 394)
        Me.CheckBox35.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox35.TabIndex = 29
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox36.ForeColor = System.Drawing.Color.White
        Me.CheckBox36.Location = New System.Drawing.Point(632, 394)
        Me.CheckBox36.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox36.TabIndex = 35
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox37.ForeColor = System.Drawing.Color.White
        Me.CheckBox37.Location = New System.Drawing.Point(12, 390)
        Me.CheckBox37.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(71, 20)
        Me.CheckBox37.TabIndex = 28
        Me.CheckBox37.Text = "Auto-4"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox38.ForeColor = System.Drawing.Color.White
        Me.CheckBox38.Location = New System.Drawing.Point(480, 394)
        Me.CheckBox38.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox38.TabIndex = 30
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox39.ForeColor = System.Drawing.Color.White
        Me.CheckBox39.Location = New System.Drawing.Point(600, 394)
        Me.CheckBox39.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox39.TabIndex = 34
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"00:00", "00:15", "00:30", "00:45", "01:00", "01:15", "01:30", "01:45", "02:00", "02:15", "02:30", "02:45", "03:00", "03:15", "03:30", "03:45", "04:00", "04:15", "04:30", "04:45", "05:00", "05:15", "05:30", "05:45", "06:00", "06:15", "06:30", "06:45", "07:00", "07:15", "07:30", "07:45", "08:00", "08:15", "08:30", "08:45", "09:00", "09:15", "09:30", "09:45", "10:00", "10:15", "10:30", "10:45", "11:00", "11:15", "11:30", "11:45", "12:00", "12:15", "12:30", "12:45", "13:00", "13:15", "13:30", "13:45", "14:00", "14:15", "14:30", "14:45", "15:00", "15:15", "15:30", "15:45", "16:00", "16:15", "16:30", "16:45", "17:00", "17:15", "17:30", "17:45", "18:00", "18:15", "18:30", "18:45", "19:00", "19:15", "19:30", "19:45", "20:00", "20:15", "20:30", "20:45", "21:00", "21:15", "21:30", "21:45", "22:00", "22:15", "22:30", "22:45", "23:00", "23:15", "23:30", "23:45"})
        Me.ComboBox4.Location = New System.Drawing.Point(658, 385)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(96, 24)
        Me.ComboBox4.Sorted = True
        Me.ComboBox4.TabIndex = 36
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox40.ForeColor = System.Drawing.Color.White
        Me.CheckBox40.Location = New System.Drawing.Point(509, 394)
        Me.CheckBox40.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox40.TabIndex = 31
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox41.ForeColor = System.Drawing.Color.White
        Me.CheckBox41.Location = New System.Drawing.Point(572, 394)
        Me.CheckBox41.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox41.TabIndex = 33
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox42.ForeColor = System.Drawing.Color.White
        Me.CheckBox42.Location = New System.Drawing.Point(541, 394)
        Me.CheckBox42.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox42.TabIndex = 32
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'OptAdv
        '
        Me.OptAdv.BackColor = System.Drawing.Color.Chocolate
        Me.OptAdv.Controls.Add(Me.RichTextBox10)
        Me.OptAdv.Controls.Add(Me.GroupBox7)
        Me.OptAdv.Location = New System.Drawing.Point(4, 22)
        Me.OptAdv.Margin = New System.Windows.Forms.Padding(4)
        Me.OptAdv.Name = "OptAdv"
        Me.OptAdv.Padding = New System.Windows.Forms.Padding(4)
        Me.OptAdv.Size = New System.Drawing.Size(787, 632)
        Me.OptAdv.TabIndex = 5
        Me.OptAdv.Text = "Advertising"
        '
        'RichTextBox10
        '
        Me.RichTextBox10.BackColor = System.Drawing.Color.SandyBrown
        Me.RichTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox10.Location = New System.Drawing.Point(9, 442)
        Me.RichTextBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.ReadOnly = True
        Me.RichTextBox10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox10.Size = New System.Drawing.Size(768, 172)
        Me.RichTextBox10.TabIndex = 14
        Me.RichTextBox10.Text = resources.GetString("RichTextBox10.Text")
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox88)
        Me.GroupBox7.Controls.Add(Me.CheckBox87)
        Me.GroupBox7.Controls.Add(Me.CheckBox50)
        Me.GroupBox7.Controls.Add(Me.TextBox31)
        Me.GroupBox7.Controls.Add(Me.Button15)
        Me.GroupBox7.Controls.Add(Me.TextBox32)
        Me.GroupBox7.Controls.Add(Me.Button16)
        Me.GroupBox7.Controls.Add(Me.TextBox29)
        Me.GroupBox7.Controls.Add(Me.Button13)
        Me.GroupBox7.Controls.Add(Me.TextBox30)
        Me.GroupBox7.Controls.Add(Me.Button14)
        Me.GroupBox7.Controls.Add(Me.TextBox27)
        Me.GroupBox7.Controls.Add(Me.Button11)
        Me.GroupBox7.Controls.Add(Me.TextBox28)
        Me.GroupBox7.Controls.Add(Me.Button12)
        Me.GroupBox7.Controls.Add(Me.TextBox26)
        Me.GroupBox7.Controls.Add(Me.Button9)
        Me.GroupBox7.Controls.Add(Me.TextBox25)
        Me.GroupBox7.Controls.Add(Me.Button7)
        Me.GroupBox7.Controls.Add(Me.CheckBox34)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.ComboBox3)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.TextBox21)
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Controls.Add(Me.Button6)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.TextBox20)
        Me.GroupBox7.Controls.Add(Me.TextBox17)
        Me.GroupBox7.Controls.Add(Me.TextBox18)
        Me.GroupBox7.Controls.Add(Me.ComboBox2)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.Button4)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.Button8)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.White
        Me.GroupBox7.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Size = New System.Drawing.Size(768, 428)
        Me.GroupBox7.TabIndex = 13
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Options"
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox88.ForeColor = System.Drawing.Color.White
        Me.CheckBox88.Location = New System.Drawing.Point(16, 115)
        Me.CheckBox88.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(579, 20)
        Me.CheckBox88.TabIndex = 38
        Me.CheckBox88.Text = "Show the last two 1st Prize Winners from Raffle or Members Draw in Advert Text :"
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox87
        '
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox87.ForeColor = System.Drawing.Color.White
        Me.CheckBox87.Location = New System.Drawing.Point(562, 28)
        Me.CheckBox87.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(146, 20)
        Me.CheckBox87.TabIndex = 37
        Me.CheckBox87.Text = "Turn Adverts Off :"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox50.ForeColor = System.Drawing.Color.White
        Me.CheckBox50.Location = New System.Drawing.Point(501, 244)
        Me.CheckBox50.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(163, 20)
        Me.CheckBox50.TabIndex = 35
        Me.CheckBox50.Text = "Small panel (125px)"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'TextBox31
        '
        Me.TextBox31.AllowDrop = True
        Me.TextBox31.Location = New System.Drawing.Point(416, 384)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(280, 22)
        Me.TextBox31.TabIndex = 33
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button15.Location = New System.Drawing.Point(701, 382)
        Me.Button15.Margin = New System.Windows.Forms.Padding(4)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(40, 28)
        Me.Button15.TabIndex = 34
        Me.Button15.Text = "..."
        Me.Button15.UseVisualStyleBackColor = True
        '
        'TextBox32
        '
        Me.TextBox32.AllowDrop = True
        Me.TextBox32.Location = New System.Drawing.Point(22, 384)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(280, 22)
        Me.TextBox32.TabIndex = 31
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button16.Location = New System.Drawing.Point(309, 382)
        Me.Button16.Margin = New System.Windows.Forms.Padding(4)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(40, 28)
        Me.Button16.TabIndex = 32
        Me.Button16.Text = "..."
        Me.Button16.UseVisualStyleBackColor = True
        '
        'TextBox29
        '
        Me.TextBox29.AllowDrop = True
        Me.TextBox29.Location = New System.Drawing.Point(416, 350)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(280, 22)
        Me.TextBox29.TabIndex = 29
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button13.Location = New System.Drawing.Point(701, 348)
        Me.Button13.Margin = New System.Windows.Forms.Padding(4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(40, 28)
        Me.Button13.TabIndex = 30
        Me.Button13.Text = "..."
        Me.Button13.UseVisualStyleBackColor = True
        '
        'TextBox30
        '
        Me.TextBox30.AllowDrop = True
        Me.TextBox30.Location = New System.Drawing.Point(22, 350)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(280, 22)
        Me.TextBox30.TabIndex = 27
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button14.Location = New System.Drawing.Point(309, 348)
        Me.Button14.Margin = New System.Windows.Forms.Padding(4)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(40, 28)
        Me.Button14.TabIndex = 28
        Me.Button14.Text = "..."
        Me.Button14.UseVisualStyleBackColor = True
        '
        'TextBox27
        '
        Me.TextBox27.AllowDrop = True
        Me.TextBox27.Location = New System.Drawing.Point(416, 315)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(280, 22)
        Me.TextBox27.TabIndex = 25
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button11.Location = New System.Drawing.Point(701, 314)
        Me.Button11.Margin = New System.Windows.Forms.Padding(4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(40, 28)
        Me.Button11.TabIndex = 26
        Me.Button11.Text = "..."
        Me.Button11.UseVisualStyleBackColor = True
        '
        'TextBox28
        '
        Me.TextBox28.AllowDrop = True
        Me.TextBox28.Location = New System.Drawing.Point(22, 315)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(280, 22)
        Me.TextBox28.TabIndex = 23
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button12.Location = New System.Drawing.Point(309, 314)
        Me.Button12.Margin = New System.Windows.Forms.Padding(4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(40, 28)
        Me.Button12.TabIndex = 24
        Me.Button12.Text = "..."
        Me.Button12.UseVisualStyleBackColor = True
        '
        'TextBox26
        '
        Me.TextBox26.AllowDrop = True
        Me.TextBox26.Location = New System.Drawing.Point(416, 281)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(280, 22)
        Me.TextBox26.TabIndex = 21
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button9.Location = New System.Drawing.Point(701, 279)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(40, 28)
        Me.Button9.TabIndex = 22
        Me.Button9.Text = "..."
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TextBox25
        '
        Me.TextBox25.AllowDrop = True
        Me.TextBox25.Location = New System.Drawing.Point(22, 281)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(280, 22)
        Me.TextBox25.TabIndex = 19
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button7.Location = New System.Drawing.Point(309, 279)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 28)
        Me.Button7.TabIndex = 20
        Me.Button7.Text = "..."
        Me.Button7.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox34.ForeColor = System.Drawing.Color.White
        Me.CheckBox34.Location = New System.Drawing.Point(23, 244)
        Me.CheckBox34.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(376, 20)
        Me.CheckBox34.TabIndex = 18
        Me.CheckBox34.Text = "Include a Business Card panel (List Images Below)"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(373, 72)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(148, 16)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Background Colour :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Transparent", "Black", "Blue", "Brown", "DimGray", "Green", "LightBlue", "LightGreen", "Navy", "Orange", "Pink", "Purple", "Red", "Silver", "White", "Yellow"})
        Me.ComboBox3.Location = New System.Drawing.Point(565, 69)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(180, 24)
        Me.ComboBox3.TabIndex = 14
        '
        'fmOptions
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.CancelButton = Me.Button5
        Me.ClientSize = New System.Drawing.Size(821, 745)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button5)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(15, 15)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fmOptions"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Options"
        Me.TopMost = True
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.OptGen.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.OptScr.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.OptMem.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.OptRaf.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.OptLms.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.OptBin.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.OptAut.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.OptAdv.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
