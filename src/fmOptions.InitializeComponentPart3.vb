Partial Class fmOptions
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmOptions))
        '
        'RadioWP1
        '
        Me.RadioWP1.Size = New System.Drawing.Size(45, 20)
        Me.RadioWP1.TabIndex = 4
        Me.RadioWP1.Text = "Off"
        Me.RadioWP1.UseVisualStyleBackColor = True
        '
        'RadioWP2
        '
        Me.RadioWP2.AutoSize = True
        Me.RadioWP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioWP2.ForeColor = System.Drawing.Color.White
        Me.RadioWP2.Location = New System.Drawing.Point(61, 26)
        Me.RadioWP2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioWP2.Name = "RadioWP2"
        Me.RadioWP2.Size = New System.Drawing.Size(95, 20)
        Me.RadioWP2.TabIndex = 3
        Me.RadioWP2.Text = "XS(200px)"
        Me.RadioWP2.UseVisualStyleBackColor = True
        '
        'RadioWP3
        '
        Me.RadioWP3.AutoSize = True
        Me.RadioWP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioWP3.ForeColor = System.Drawing.Color.White
        Me.RadioWP3.Location = New System.Drawing.Point(180, 26)
        Me.RadioWP3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioWP3.Name = "RadioWP3"
        Me.RadioWP3.Size = New System.Drawing.Size(86, 20)
        Me.RadioWP3.TabIndex = 0
        Me.RadioWP3.Text = "S(400px)"
        Me.RadioWP3.UseVisualStyleBackColor = True
        '
        'RadioWP4
        '
        Me.RadioWP4.AutoSize = True
        Me.RadioWP4.Checked = True
        Me.RadioWP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioWP4.ForeColor = System.Drawing.Color.White
        Me.RadioWP4.Location = New System.Drawing.Point(288, 26)
        Me.RadioWP4.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioWP4.Name = "RadioWP4"
        Me.RadioWP4.Size = New System.Drawing.Size(88, 20)
        Me.RadioWP4.TabIndex = 1
        Me.RadioWP4.TabStop = True
        Me.RadioWP4.Text = "M(600px)"
        Me.RadioWP4.UseVisualStyleBackColor = True
        '
        'RadioWP5
        '
        Me.RadioWP5.AutoSize = True
        Me.RadioWP5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioWP5.ForeColor = System.Drawing.Color.White
        Me.RadioWP5.Location = New System.Drawing.Point(398, 26)
        Me.RadioWP5.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioWP5.Name = "RadioWP5"
        Me.RadioWP5.Size = New System.Drawing.Size(84, 20)
        Me.RadioWP5.TabIndex = 2
        Me.RadioWP5.Text = "L(800px)"
        Me.RadioWP5.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CheckBox49)
        Me.GroupBox10.Controls.Add(Me.CheckBox7)
        Me.GroupBox10.Controls.Add(Me.CheckBox8)
        Me.GroupBox10.Controls.Add(Me.Label19)
        Me.GroupBox10.Controls.Add(Me.Button3)
        Me.GroupBox10.Controls.Add(Me.TextBox16)
        Me.GroupBox10.Controls.Add(Me.Label11)
        Me.GroupBox10.Controls.Add(Me.ComboBox1)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.White
        Me.GroupBox10.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Size = New System.Drawing.Size(768, 112)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Effects"
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox49.ForeColor = System.Drawing.Color.White
        Me.CheckBox49.Location = New System.Drawing.Point(595, 70)
        Me.CheckBox49.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(116, 20)
        Me.CheckBox49.TabIndex = 7
        Me.CheckBox49.Text = "Use Defaults"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.ForeColor = System.Drawing.Color.White
        Me.CheckBox7.Location = New System.Drawing.Point(398, 26)
        Me.CheckBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox7.TabIndex = 2
        Me.CheckBox7.Text = "Read the Winners"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.ForeColor = System.Drawing.Color.White
        Me.CheckBox8.Location = New System.Drawing.Point(595, 26)
        Me.CheckBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(122, 20)
        Me.CheckBox8.TabIndex = 3
        Me.CheckBox8.Text = "Sound Effects"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(16, 71)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(146, 16)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Background Image :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(516, 66)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 30)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox16
        '
        Me.TextBox16.AllowDrop = True
        Me.TextBox16.Location = New System.Drawing.Point(200, 68)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(308, 22)
        Me.TextBox16.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(16, 28)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 16)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Theme :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Aussie Rules", "Baseball", "Golf", "Halloween", "Jazz", "Lawn Bowls", "Rainbow", "Rapid", "Sci-Fi"})
        Me.ComboBox1.Location = New System.Drawing.Point(101, 22)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(262, 24)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 1
        '
        'OptMem
        '
        Me.OptMem.BackColor = System.Drawing.Color.Chocolate
        Me.OptMem.Controls.Add(Me.RichTextBox6)
        Me.OptMem.Controls.Add(Me.GroupBox3)
        Me.OptMem.Location = New System.Drawing.Point(4, 22)
        Me.OptMem.Margin = New System.Windows.Forms.Padding(4)
        Me.OptMem.Name = "OptMem"
        Me.OptMem.Padding = New System.Windows.Forms.Padding(4)
        Me.OptMem.Size = New System.Drawing.Size(787, 632)
        Me.OptMem.TabIndex = 1
        Me.OptMem.Text = "Members Draw"
        '
        'RichTextBox6
        '
        Me.RichTextBox6.BackColor = System.Drawing.Color.SandyBrown
        Me.RichTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox6.Location = New System.Drawing.Point(9, 155)
        Me.RichTextBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.ReadOnly = True
        Me.RichTextBox6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox6.Size = New System.Drawing.Size(768, 282)
        Me.RichTextBox6.TabIndex = 7
        Me.RichTextBox6.Text = resources.GetString("RichTextBox6.Text")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox35)
        Me.GroupBox3.Controls.Add(Me.Label114)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.TextBox7)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(768, 135)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Options"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(292, 60)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(416, 22)
        Me.TextBox35.TabIndex = 7
        Me.TextBox35.Text = "Out Of Bounds"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Location = New System.Drawing.Point(16, 62)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(210, 16)
        Me.Label114.TabIndex = 6
        Me.Label114.Text = "Wording for ""Out Of Bounds"" :"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OptRaf
        '
        Me.OptRaf.BackColor = System.Drawing.Color.Chocolate
        Me.OptRaf.Controls.Add(Me.RichTextBox7)
        Me.OptRaf.Controls.Add(Me.GroupBox4)
        Me.OptRaf.Location = New System.Drawing.Point(4, 22)
        Me.OptRaf.Margin = New System.Windows.Forms.Padding(4)
        Me.OptRaf.Name = "OptRaf"
        Me.OptRaf.Padding = New System.Windows.Forms.Padding(4)
        Me.OptRaf.Size = New System.Drawing.Size(787, 632)
        Me.OptRaf.TabIndex = 2
        Me.OptRaf.Text = "Raffle Draw"
        '
        'RichTextBox7
        '
        Me.RichTextBox7.BackColor = System.Drawing.Color.SandyBrown
        Me.RichTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox7.Location = New System.Drawing.Point(9, 308)
        Me.RichTextBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.ReadOnly = True
        Me.RichTextBox7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox7.Size = New System.Drawing.Size(768, 310)
        Me.RichTextBox7.TabIndex = 7
        Me.RichTextBox7.Text = resources.GetString("RichTextBox7.Text")
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox61)
        Me.GroupBox4.Controls.Add(Me.CheckBox60)
        Me.GroupBox4.Controls.Add(Me.CheckBox59)
        Me.GroupBox4.Controls.Add(Me.CheckBox58)
        Me.GroupBox4.Controls.Add(Me.CheckBox57)
        Me.GroupBox4.Controls.Add(Me.CheckBox56)
        Me.GroupBox4.Controls.Add(Me.CheckBox55)
        Me.GroupBox4.Controls.Add(Me.TextBox54)
        Me.GroupBox4.Controls.Add(Me.TextBox55)
        Me.GroupBox4.Controls.Add(Me.TextBox56)
        Me.GroupBox4.Controls.Add(Me.TextBox57)
        Me.GroupBox4.Controls.Add(Me.CheckBox54)
        Me.GroupBox4.Controls.Add(Me.TextBox50)
        Me.GroupBox4.Controls.Add(Me.TextBox51)
        Me.GroupBox4.Controls.Add(Me.TextBox52)
        Me.GroupBox4.Controls.Add(Me.TextBox53)
        Me.GroupBox4.Controls.Add(Me.CheckBox53)
        Me.GroupBox4.Controls.Add(Me.TextBox46)
        Me.GroupBox4.Controls.Add(Me.TextBox47)
        Me.GroupBox4.Controls.Add(Me.TextBox48)
        Me.GroupBox4.Controls.Add(Me.TextBox49)
        Me.GroupBox4.Controls.Add(Me.CheckBox52)
        Me.GroupBox4.Controls.Add(Me.TextBox42)
        Me.GroupBox4.Controls.Add(Me.TextBox43)
        Me.GroupBox4.Controls.Add(Me.TextBox44)
        Me.GroupBox4.Controls.Add(Me.TextBox45)
        Me.GroupBox4.Controls.Add(Me.CheckBox51)
        Me.GroupBox4.Controls.Add(Me.TextBox36)
        Me.GroupBox4.Controls.Add(Me.TextBox37)
        Me.GroupBox4.Controls.Add(Me.TextBox40)
        Me.GroupBox4.Controls.Add(Me.TextBox41)
        Me.GroupBox4.Controls.Add(Me.CheckBox47)
        Me.GroupBox4.Controls.Add(Me.TextBox39)
        Me.GroupBox4.Controls.Add(Me.TextBox8)
        Me.GroupBox4.Controls.Add(Me.TextBox9)
        Me.GroupBox4.Controls.Add(Me.TextBox10)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(768, 281)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Tickets"
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox61.ForeColor = System.Drawing.Color.White
        Me.CheckBox61.Location = New System.Drawing.Point(31, 238)
        Me.CheckBox61.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox61.TabIndex = 47
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox60.ForeColor = System.Drawing.Color.White
        Me.CheckBox60.Location = New System.Drawing.Point(31, 204)
        Me.CheckBox60.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox60.TabIndex = 46
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox59.ForeColor = System.Drawing.Color.White
        Me.CheckBox59.Location = New System.Drawing.Point(31, 171)
        Me.CheckBox59.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox59.TabIndex = 45
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox58.ForeColor = System.Drawing.Color.White
        Me.CheckBox58.Location = New System.Drawing.Point(31, 138)
        Me.CheckBox58.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox58.TabIndex = 44
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox57.ForeColor = System.Drawing.Color.White
        Me.CheckBox57.Location = New System.Drawing.Point(31, 105)
        Me.CheckBox57.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox57.TabIndex = 43
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox56.ForeColor = System.Drawing.Color.White
        Me.CheckBox56.Location = New System.Drawing.Point(31, 71)
        Me.CheckBox56.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox56.TabIndex = 42
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox55.ForeColor = System.Drawing.Color.White
        Me.CheckBox55.Location = New System.Drawing.Point(335, 238)
        Me.CheckBox55.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox55.TabIndex = 41
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'TextBox54
        '
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(365, 234)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(384, 21)
        Me.TextBox54.TabIndex = 40
        '
        'TextBox55
        '
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(68, 234)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(83, 21)
        Me.TextBox55.TabIndex = 37
        '
        'TextBox56
        '
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(160, 234)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(72, 21)
        Me.TextBox56.TabIndex = 38
        '
        'TextBox57
        '
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(241, 234)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(72, 21)
        Me.TextBox57.TabIndex = 39
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox54.ForeColor = System.Drawing.Color.White
        Me.CheckBox54.Location = New System.Drawing.Point(335, 204)
        Me.CheckBox54.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox54.TabIndex = 36
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'TextBox50
        '
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(365, 201)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(384, 21)
        Me.TextBox50.TabIndex = 35
        '
        'TextBox51
        '
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(68, 201)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(83, 21)
        Me.TextBox51.TabIndex = 32
        '
        'TextBox52
        '
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(160, 201)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(72, 21)
        Me.TextBox52.TabIndex = 33
        '
        'TextBox53
        '
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(241, 201)
        Me.TextBox53.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(72, 21)
        Me.TextBox53.TabIndex = 34
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox53.ForeColor = System.Drawing.Color.White
        Me.CheckBox53.Location = New System.Drawing.Point(335, 171)
        Me.CheckBox53.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox53.TabIndex = 31
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'TextBox46
        '
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(365, 168)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(384, 21)
        Me.TextBox46.TabIndex = 30
        '
        'TextBox47
        '
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(68, 168)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(83, 21)
        Me.TextBox47.TabIndex = 27
        '
        'TextBox48
        '
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(160, 168)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(72, 21)
        Me.TextBox48.TabIndex = 28
        '
        'TextBox49
        '
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(241, 168)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(72, 21)
        Me.TextBox49.TabIndex = 29
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox52.ForeColor = System.Drawing.Color.White
        Me.CheckBox52.Location = New System.Drawing.Point(335, 138)
        Me.CheckBox52.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox52.TabIndex = 26
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'TextBox42
        '
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(365, 134)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(384, 21)
        Me.TextBox42.TabIndex = 25
        '
        'TextBox43
        '
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(68, 134)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(83, 21)
        Me.TextBox43.TabIndex = 22
        '
        'TextBox44
        '
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(160, 134)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(72, 21)
        Me.TextBox44.TabIndex = 23
        '
        'TextBox45
        '
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(241, 134)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(72, 21)
        Me.TextBox45.TabIndex = 24
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox51.ForeColor = System.Drawing.Color.White
        Me.CheckBox51.Location = New System.Drawing.Point(335, 105)
        Me.CheckBox51.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox51.TabIndex = 21
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(365, 101)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(384, 21)
        Me.TextBox36.TabIndex = 20
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(68, 101)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(83, 21)
        Me.TextBox37.TabIndex = 17
        '
        'TextBox40
        '
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(160, 101)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(72, 21)
        Me.TextBox40.TabIndex = 18
        '
        'TextBox41
        '
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(241, 101)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(72, 21)
        Me.TextBox41.TabIndex = 19
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox47.ForeColor = System.Drawing.Color.White
        Me.CheckBox47.Location = New System.Drawing.Point(335, 71)
        Me.CheckBox47.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox47.TabIndex = 16
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'TextBox39
        '
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(365, 68)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(384, 21)
        Me.TextBox39.TabIndex = 15
        '
        'OptLms
        '
        Me.OptLms.BackColor = System.Drawing.Color.Chocolate
        Me.OptLms.Controls.Add(Me.RichTextBox8)
        Me.OptLms.Controls.Add(Me.GroupBox5)
        Me.OptLms.Location = New System.Drawing.Point(4, 22)
        Me.OptLms.Margin = New System.Windows.Forms.Padding(4)
        Me.OptLms.Name = "OptLms"
        Me.OptLms.Padding = New System.Windows.Forms.Padding(4)
        Me.OptLms.Size = New System.Drawing.Size(787, 632)
        Me.OptLms.TabIndex = 3
        Me.OptLms.Text = "LMS / Reverse Raffle"
        '
        'RichTextBox8
        '
        Me.RichTextBox8.BackColor = System.Drawing.Color.SandyBrown
        Me.RichTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox8.Location = New System.Drawing.Point(9, 312)
        Me.RichTextBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.ReadOnly = True
        Me.RichTextBox8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox8.Size = New System.Drawing.Size(768, 302)
        Me.RichTextBox8.TabIndex = 10
        Me.RichTextBox8.Text = resources.GetString("RichTextBox8.Text")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label126)
        Me.GroupBox5.Controls.Add(Me.Label125)
        Me.GroupBox5.Controls.Add(Me.CheckBox86)
        Me.GroupBox5.Controls.Add(Me.TextBox82)
        Me.GroupBox5.Controls.Add(Me.Label124)
        Me.GroupBox5.Controls.Add(Me.CheckBox62)
        Me.GroupBox5.Controls.Add(Me.CheckBox46)
        Me.GroupBox5.Controls.Add(Me.TextBox38)
        Me.GroupBox5.Controls.Add(Me.CheckBox44)
        Me.GroupBox5.Controls.Add(Me.TextBox24)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.TextBox11)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.TextBox14)
        Me.GroupBox5.Controls.Add(Me.TextBox12)
        Me.GroupBox5.Controls.Add(Me.TextBox13)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(768, 298)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Options"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(449, 71)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(155, 9)
        Me.Label126.TabIndex = 21
        Me.Label126.Text = "(Set resolution to 1280x1024 for best results)"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Location = New System.Drawing.Point(470, 54)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(158, 16)
        Me.Label125.TabIndex = 20
        Me.Label125.Text = "Use all of the screen :"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox86
        '
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox86.ForeColor = System.Drawing.Color.White
        Me.CheckBox86.Location = New System.Drawing.Point(668, 60)
        Me.CheckBox86.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox86.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox86.TabIndex = 19
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(668, 28)
        Me.TextBox82.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(56, 22)
        Me.TextBox82.TabIndex = 17
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.Location = New System.Drawing.Point(489, 28)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(143, 16)
        Me.Label124.TabIndex = 16
        Me.Label124.Text = "Draw delay (Secs) :"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox62.ForeColor = System.Drawing.Color.White
        Me.CheckBox62.Location = New System.Drawing.Point(21, 168)
        Me.CheckBox62.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(538, 20)
        Me.CheckBox62.TabIndex = 15
        Me.CheckBox62.Text = "Identify the number drawn at each pause as an intermediate prize Winner ?"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox46.ForeColor = System.Drawing.Color.White
        Me.CheckBox46.Location = New System.Drawing.Point(21, 208)
        Me.CheckBox46.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(493, 20)
        Me.CheckBox46.TabIndex = 14
        Me.CheckBox46.Text = "We didn't sell all the Tickets. Remove these numbers from the draw."
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'TextBox38
        '
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(20, 231)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(732, 20)
        Me.TextBox38.TabIndex = 13
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox44.ForeColor = System.Drawing.Color.White
        Me.CheckBox44.Location = New System.Drawing.Point(21, 261)
        Me.CheckBox44.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(529, 20)
        Me.CheckBox44.TabIndex = 11
        Me.CheckBox44.Text = "For display use the phrase ""Reverse Raffle"" and not ""Last Man Standing"""
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(20, 135)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(732, 20)
        Me.TextBox24.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(16, 112)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(553, 16)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Alternatively specify the positions in seqence where the program should pause."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OptBin
        '
        Me.OptBin.BackColor = System.Drawing.Color.Chocolate
        Me.OptBin.Controls.Add(Me.RichTextBox12)
        Me.OptBin.Controls.Add(Me.Button17)
        Me.OptBin.Controls.Add(Me.Button18)
        Me.OptBin.Controls.Add(Me.GroupBox14)
        Me.OptBin.Controls.Add(Me.RichTextBox14)
        Me.OptBin.Controls.Add(Me.RichTextBox13)
        Me.OptBin.Controls.Add(Me.GroupBox13)
        Me.OptBin.Controls.Add(Me.GroupBox12)
        Me.OptBin.Controls.Add(Me.RichTextBox11)
        Me.OptBin.Controls.Add(Me.GroupBox8)
        Me.OptBin.Location = New System.Drawing.Point(4, 22)
        Me.OptBin.Margin = New System.Windows.Forms.Padding(4)
        Me.OptBin.Name = "OptBin"
        Me.OptBin.Size = New System.Drawing.Size(787, 632)
        Me.OptBin.TabIndex = 7
        Me.OptBin.Text = "Bingo"
        '
        'RichTextBox12
        '
        Me.RichTextBox12.BackColor = System.Drawing.Color.SandyBrown
        Me.RichTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox12.Location = New System.Drawing.Point(8, 481)
        Me.RichTextBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox12.Name = "RichTextBox12"
        Me.RichTextBox12.ReadOnly = True
        Me.RichTextBox12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox12.Size = New System.Drawing.Size(768, 85)
        Me.RichTextBox12.TabIndex = 17
        Me.RichTextBox12.Text = resources.GetString("RichTextBox12.Text")
        '
        'Button17
        '
        Me.Button17.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(402, 438)
        Me.Button17.Margin = New System.Windows.Forms.Padding(4)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(240, 38)
        Me.Button17.TabIndex = 16
        Me.Button17.Text = "Load Default Lingo"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(118, 438)
        Me.Button18.Margin = New System.Windows.Forms.Padding(4)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(240, 38)
        Me.Button18.TabIndex = 11
        Me.Button18.Text = "Clear Lingo"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Panel1)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.White
        Me.GroupBox14.Location = New System.Drawing.Point(8, 272)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox14.Size = New System.Drawing.Size(768, 156)
        Me.GroupBox14.TabIndex = 15
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Bingo Lingo"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.lingo90)
        Me.Panel1.Controls.Add(Me.spk90)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.lingo89)
        Me.Panel1.Controls.Add(Me.spk89)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.lingo88)
        Me.Panel1.Controls.Add(Me.spk88)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.lingo87)
        Me.Panel1.Controls.Add(Me.spk87)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.lingo86)
        Me.Panel1.Controls.Add(Me.spk86)
        Me.Panel1.Controls.Add(Me.Label76)
        Me.Panel1.Controls.Add(Me.lingo85)
        Me.Panel1.Controls.Add(Me.spk85)
        Me.Panel1.Controls.Add(Me.Label77)
        Me.Panel1.Controls.Add(Me.lingo84)
        Me.Panel1.Controls.Add(Me.spk84)
        Me.Panel1.Controls.Add(Me.Label78)
        Me.Panel1.Controls.Add(Me.lingo83)
        Me.Panel1.Controls.Add(Me.spk83)
        Me.Panel1.Controls.Add(Me.Label79)
        Me.Panel1.Controls.Add(Me.lingo82)
        Me.Panel1.Controls.Add(Me.spk82)
        Me.Panel1.Controls.Add(Me.Label80)
        Me.Panel1.Controls.Add(Me.lingo81)
        Me.Panel1.Controls.Add(Me.spk81)
    End Sub
End Class
