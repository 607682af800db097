Partial Class fmOptions
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmOptions))
        Me.ComboBox5.Items.AddRange(New Object() {"00:00", "00:15", "00:30", "00:45", "01:00", "01:15", "01:30", "01:45", "02:00", "02:15", "02:30", "02:45", "03:00", "03:15", "03:30", "03:45", "04:00", "04:15", "04:30", "04:45", "05:00", "05:15", "05:30", "05:45", "06:00", "06:15", "06:30", "06:45", "07:00", "07:15", "07:30", "07:45", "08:00", "08:15", "08:30", "08:45", "09:00", "09:15", "09:30", "09:45", "10:00", "10:15", "10:30", "10:45", "11:00", "11:15", "11:30", "11:45", "12:00", "12:15", "12:30", "12:45", "13:00", "13:15", "13:30", "13:45", "14:00", "14:15", "14:30", "14:45", "15:00", "15:15", "15:30", "15:45", "16:00", "16:15", "16:30", "16:45", "17:00", "17:15", "17:30", "17:45", "18:00", "18:15", "18:30", "18:45", "19:00", "19:15", "19:30", "19:45", "20:00", "20:15", "20:30", "20:45", "21:00", "21:15", "21:30", "21:45", "22:00", "22:15", "22:30", "22:45", "23:00", "23:15", "23:30", "23:45"})
        Me.ComboBox5.Location = New System.Drawing.Point(662, 28)
        Me.ComboBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(92, 24)
        Me.ComboBox5.Sorted = True
        Me.ComboBox5.TabIndex = 9
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"00:00", "00:15", "00:30", "00:45", "01:00", "01:15", "01:30", "01:45", "02:00", "02:15", "02:30", "02:45", "03:00", "03:15", "03:30", "03:45", "04:00", "04:15", "04:30", "04:45", "05:00", "05:15", "05:30", "05:45", "06:00", "06:15", "06:30", "06:45", "07:00", "07:15", "07:30", "07:45", "08:00", "08:15", "08:30", "08:45", "09:00", "09:15", "09:30", "09:45", "10:00", "10:15", "10:30", "10:45", "11:00", "11:15", "11:30", "11:45", "12:00", "12:15", "12:30", "12:45", "13:00", "13:15", "13:30", "13:45", "14:00", "14:15", "14:30", "14:45", "15:00", "15:15", "15:30", "15:45", "16:00", "16:15", "16:30", "16:45", "17:00", "17:15", "17:30", "17:45", "18:00", "18:15", "18:30", "18:45", "19:00", "19:15", "19:30", "19:45", "20:00", "20:15", "20:30", "20:45", "21:00", "21:15", "21:30", "21:45", "22:00", "22:15", "22:30", "22:45", "23:00", "23:15", "23:30", "23:45"})
        Me.ComboBox6.Location = New System.Drawing.Point(658, 146)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(96, 24)
        Me.ComboBox6.Sorted = True
        Me.ComboBox6.TabIndex = 18
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"00:00", "00:15", "00:30", "00:45", "01:00", "01:15", "01:30", "01:45", "02:00", "02:15", "02:30", "02:45", "03:00", "03:15", "03:30", "03:45", "04:00", "04:15", "04:30", "04:45", "05:00", "05:15", "05:30", "05:45", "06:00", "06:15", "06:30", "06:45", "07:00", "07:15", "07:30", "07:45", "08:00", "08:15", "08:30", "08:45", "09:00", "09:15", "09:30", "09:45", "10:00", "10:15", "10:30", "10:45", "11:00", "11:15", "11:30", "11:45", "12:00", "12:15", "12:30", "12:45", "13:00", "13:15", "13:30", "13:45", "14:00", "14:15", "14:30", "14:45", "15:00", "15:15", "15:30", "15:45", "16:00", "16:15", "16:30", "16:45", "17:00", "17:15", "17:30", "17:45", "18:00", "18:15", "18:30", "18:45", "19:00", "19:15", "19:30", "19:45", "20:00", "20:15", "20:30", "20:45", "21:00", "21:15", "21:30", "21:45", "22:00", "22:15", "22:30", "22:45", "23:00", "23:15", "23:30", "23:45"})
        Me.ComboBox7.Location = New System.Drawing.Point(658, 266)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(96, 24)
        Me.ComboBox7.Sorted = True
        Me.ComboBox7.TabIndex = 27
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox13.ForeColor = System.Drawing.Color.White
        Me.CheckBox13.Location = New System.Drawing.Point(446, 11)
        Me.CheckBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(22, 34)
        Me.CheckBox13.TabIndex = 2
        Me.CheckBox13.Text = "S"
        Me.CheckBox13.UseVisualStyleBackColor = True
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox14.ForeColor = System.Drawing.Color.White
        Me.CheckBox14.Location = New System.Drawing.Point(475, 11)
        Me.CheckBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(24, 34)
        Me.CheckBox14.TabIndex = 3
        Me.CheckBox14.Text = "M"
        Me.CheckBox14.UseVisualStyleBackColor = True
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox15.ForeColor = System.Drawing.Color.White
        Me.CheckBox15.Location = New System.Drawing.Point(507, 11)
        Me.CheckBox15.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(22, 34)
        Me.CheckBox15.TabIndex = 4
        Me.CheckBox15.Text = "T"
        Me.CheckBox15.UseVisualStyleBackColor = True
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox16.ForeColor = System.Drawing.Color.White
        Me.CheckBox16.Location = New System.Drawing.Point(535, 11)
        Me.CheckBox16.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(26, 34)
        Me.CheckBox16.TabIndex = 5
        Me.CheckBox16.Text = "W"
        Me.CheckBox16.UseVisualStyleBackColor = True
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox17.ForeColor = System.Drawing.Color.White
        Me.CheckBox17.Location = New System.Drawing.Point(569, 11)
        Me.CheckBox17.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(22, 34)
        Me.CheckBox17.TabIndex = 6
        Me.CheckBox17.Text = "T"
        Me.CheckBox17.UseVisualStyleBackColor = True
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox18.ForeColor = System.Drawing.Color.White
        Me.CheckBox18.Location = New System.Drawing.Point(597, 11)
        Me.CheckBox18.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(21, 34)
        Me.CheckBox18.TabIndex = 7
        Me.CheckBox18.Text = "F"
        Me.CheckBox18.UseVisualStyleBackColor = True
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox19.ForeColor = System.Drawing.Color.White
        Me.CheckBox19.Location = New System.Drawing.Point(625, 11)
        Me.CheckBox19.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(22, 34)
        Me.CheckBox19.TabIndex = 8
        Me.CheckBox19.Text = "S"
        Me.CheckBox19.UseVisualStyleBackColor = True
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox20.ForeColor = System.Drawing.Color.White
        Me.CheckBox20.Location = New System.Drawing.Point(449, 156)
        Me.CheckBox20.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox20.TabIndex = 11
        Me.CheckBox20.UseVisualStyleBackColor = True
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox21.ForeColor = System.Drawing.Color.White
        Me.CheckBox21.Location = New System.Drawing.Point(480, 156)
        Me.CheckBox21.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox21.TabIndex = 12
        Me.CheckBox21.UseVisualStyleBackColor = True
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox22.ForeColor = System.Drawing.Color.White
        Me.CheckBox22.Location = New System.Drawing.Point(509, 156)
        Me.CheckBox22.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox22.TabIndex = 13
        Me.CheckBox22.UseVisualStyleBackColor = True
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox23.ForeColor = System.Drawing.Color.White
        Me.CheckBox23.Location = New System.Drawing.Point(541, 156)
        Me.CheckBox23.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox23.TabIndex = 14
        Me.CheckBox23.UseVisualStyleBackColor = True
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox24.ForeColor = System.Drawing.Color.White
        Me.CheckBox24.Location = New System.Drawing.Point(572, 156)
        Me.CheckBox24.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox24.TabIndex = 15
        Me.CheckBox24.UseVisualStyleBackColor = True
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox25.ForeColor = System.Drawing.Color.White
        Me.CheckBox25.Location = New System.Drawing.Point(600, 156)
        Me.CheckBox25.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox25.TabIndex = 16
        Me.CheckBox25.UseVisualStyleBackColor = True
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox26.ForeColor = System.Drawing.Color.White
        Me.CheckBox26.Location = New System.Drawing.Point(632, 156)
        Me.CheckBox26.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox26.TabIndex = 17
        Me.CheckBox26.UseVisualStyleBackColor = True
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox27.ForeColor = System.Drawing.Color.White
        Me.CheckBox27.Location = New System.Drawing.Point(449, 274)
        Me.CheckBox27.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox27.TabIndex = 20
        Me.CheckBox27.UseVisualStyleBackColor = True
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox28.ForeColor = System.Drawing.Color.White
        Me.CheckBox28.Location = New System.Drawing.Point(480, 274)
        Me.CheckBox28.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox28.TabIndex = 21
        Me.CheckBox28.UseVisualStyleBackColor = True
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox29.ForeColor = System.Drawing.Color.White
        Me.CheckBox29.Location = New System.Drawing.Point(509, 274)
        Me.CheckBox29.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox29.TabIndex = 22
        Me.CheckBox29.UseVisualStyleBackColor = True
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox30.ForeColor = System.Drawing.Color.White
        Me.CheckBox30.Location = New System.Drawing.Point(541, 274)
        Me.CheckBox30.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox30.TabIndex = 23
        Me.CheckBox30.UseVisualStyleBackColor = True
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox31.ForeColor = System.Drawing.Color.White
        Me.CheckBox31.Location = New System.Drawing.Point(572, 274)
        Me.CheckBox31.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox31.TabIndex = 24
        Me.CheckBox31.UseVisualStyleBackColor = True
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox32.ForeColor = System.Drawing.Color.White
        Me.CheckBox32.Location = New System.Drawing.Point(600, 274)
        Me.CheckBox32.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox32.TabIndex = 25
        Me.CheckBox32.UseVisualStyleBackColor = True
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox33.ForeColor = System.Drawing.Color.White
        Me.CheckBox33.Location = New System.Drawing.Point(632, 274)
        Me.CheckBox33.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox33.TabIndex = 26
        Me.CheckBox33.UseVisualStyleBackColor = True
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(11, 682)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(240, 49)
        Me.Button10.TabIndex = 6
        Me.Button10.Text = "Set all to Default"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(16, 156)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(472, 16)
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "Seconds after the draw before minimising the screen. (0 = Inactive) :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TextBox22.Location = New System.Drawing.Point(648, 153)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(55, 22)
        Me.TextBox22.TabIndex = 9
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.White
        Me.CheckBox6.Location = New System.Drawing.Point(19, 27)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(457, 20)
        Me.CheckBox6.TabIndex = 0
        Me.CheckBox6.Text = "Pause after each winner ? OR Delay after each Winner (Secs) :"
        Me.CheckBox6.UseVisualStyleBackColor = True
        Me.TextBox23.Location = New System.Drawing.Point(648, 22)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(55, 22)
        Me.TextBox23.TabIndex = 2
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(16, 124)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(493, 16)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "Seconds after the draw before starting the Screen Saver (0 = Inactive) :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TextBox19.Location = New System.Drawing.Point(648, 120)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(55, 22)
        Me.TextBox19.TabIndex = 7
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(16, 72)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(95, 16)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "Text Colour :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Black", "Blue", "Brown", "DimGray", "Green", "LightBlue", "LightGreen", "Navy", "Orange", "Pink", "Purple", "Red", "Silver", "White", "Yellow"})
        Me.ComboBox2.Location = New System.Drawing.Point(142, 69)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(180, 24)
        Me.ComboBox2.TabIndex = 4
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(545, 210)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(102, 16)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "Delay (Secs):"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TextBox21.Location = New System.Drawing.Point(688, 208)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(55, 22)
        Me.TextBox21.TabIndex = 12
        Me.GroupBox9.Controls.Add(Me.TextBox2)
        Me.GroupBox9.Controls.Add(Me.CheckBox1)
        Me.GroupBox9.Controls.Add(Me.CheckBox2)
        Me.GroupBox9.Controls.Add(Me.CheckBox3)
        Me.GroupBox9.Controls.Add(Me.CheckBox4)
        Me.GroupBox9.Controls.Add(Me.CheckBox5)
        Me.GroupBox9.Controls.Add(Me.TextBox3)
        Me.GroupBox9.Controls.Add(Me.TextBox4)
        Me.GroupBox9.Controls.Add(Me.TextBox5)
        Me.GroupBox9.Controls.Add(Me.TextBox6)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.White
        Me.GroupBox9.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Size = New System.Drawing.Size(309, 180)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Prizes"
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox43.ForeColor = System.Drawing.Color.White
        Me.CheckBox43.Location = New System.Drawing.Point(20, 30)
        Me.CheckBox43.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(236, 20)
        Me.CheckBox43.TabIndex = 10
        Me.CheckBox43.Text = "Turn off the display of Winners"
        Me.CheckBox43.UseVisualStyleBackColor = True
        Me.GroupBox11.Controls.Add(Me.CheckBox6)
        Me.GroupBox11.Controls.Add(Me.TextBox23)
        Me.GroupBox11.Controls.Add(Me.CheckBox9)
        Me.GroupBox11.Controls.Add(Me.TextBox15)
        Me.GroupBox11.Controls.Add(Me.Label16)
        Me.GroupBox11.Controls.Add(Me.Label26)
        Me.GroupBox11.Controls.Add(Me.TextBox19)
        Me.GroupBox11.Controls.Add(Me.TextBox22)
        Me.GroupBox11.Controls.Add(Me.Label22)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.White
        Me.GroupBox11.Location = New System.Drawing.Point(8, 288)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox11.Size = New System.Drawing.Size(768, 194)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Flow of the Prize Draw"
        Me.TabControl1.Controls.Add(Me.OptGen)
        Me.TabControl1.Controls.Add(Me.OptScr)
        Me.TabControl1.Controls.Add(Me.OptMem)
        Me.TabControl1.Controls.Add(Me.OptRaf)
        Me.TabControl1.Controls.Add(Me.OptLms)
        Me.TabControl1.Controls.Add(Me.OptBin)
        Me.TabControl1.Controls.Add(Me.OptAut)
        Me.TabControl1.Controls.Add(Me.OptAdv)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(12, 11)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(795, 658)
        Me.TabControl1.TabIndex = 0
        Me.OptGen.BackColor = System.Drawing.Color.Chocolate
        Me.OptGen.Controls.Add(Me.GroupBox15)
        Me.OptGen.Controls.Add(Me.RichTextBox2)
        Me.OptGen.Controls.Add(Me.RichTextBox1)
        Me.OptGen.Controls.Add(Me.GroupBox11)
        Me.OptGen.Controls.Add(Me.GroupBox9)
        Me.OptGen.Location = New System.Drawing.Point(4, 22)
        Me.OptGen.Margin = New System.Windows.Forms.Padding(4)
        Me.OptGen.Name = "OptGen"
        Me.OptGen.Padding = New System.Windows.Forms.Padding(4)
        Me.OptGen.Size = New System.Drawing.Size(787, 632)
        Me.OptGen.TabIndex = 0
        Me.OptGen.Text = "General"
        Me.GroupBox15.Controls.Add(Me.Button23)
        Me.GroupBox15.Controls.Add(Me.CheckBox85)
        Me.GroupBox15.Controls.Add(Me.Label122)
        Me.GroupBox15.Controls.Add(Me.CheckBox84)
        Me.GroupBox15.Controls.Add(Me.CheckBox63)
        Me.GroupBox15.Controls.Add(Me.CheckBox43)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.White
        Me.GroupBox15.Location = New System.Drawing.Point(332, 8)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox15.Size = New System.Drawing.Size(442, 180)
        Me.GroupBox15.TabIndex = 5
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Other"
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.Black
        Me.Button23.Location = New System.Drawing.Point(232, 142)
        Me.Button23.Margin = New System.Windows.Forms.Padding(2)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(151, 26)
        Me.Button23.TabIndex = 15
        Me.Button23.Text = "Configure"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button23.UseVisualStyleBackColor = True
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox85.ForeColor = System.Drawing.Color.White
        Me.CheckBox85.Location = New System.Drawing.Point(20, 144)
        Me.CheckBox85.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(171, 20)
        Me.CheckBox85.TabIndex = 14
        Me.CheckBox85.Text = "Activate Mega Raffle"
        Me.CheckBox85.UseVisualStyleBackColor = True
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(41, 105)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(267, 16)
        Me.Label122.TabIndex = 13
        Me.Label122.Text = "(Read the important info below before using this option.)"
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox84.ForeColor = System.Drawing.Color.White
        Me.CheckBox84.Location = New System.Drawing.Point(20, 86)
        Me.CheckBox84.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(266, 20)
        Me.CheckBox84.TabIndex = 12
        Me.CheckBox84.Text = "Use the Web for Random Numbers"
        Me.CheckBox84.UseVisualStyleBackColor = True
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox63.ForeColor = System.Drawing.Color.White
        Me.CheckBox63.Location = New System.Drawing.Point(20, 59)
        Me.CheckBox63.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(246, 20)
        Me.CheckBox63.TabIndex = 11
        Me.CheckBox63.Text = "Full Screen Mode (During Draw)"
        Me.CheckBox63.UseVisualStyleBackColor = True
        Me.RichTextBox2.BackColor = System.Drawing.Color.SandyBrown
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(8, 490)
        Me.RichTextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox2.Size = New System.Drawing.Size(768, 124)
        Me.RichTextBox2.TabIndex = 4
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        Me.RichTextBox1.BackColor = System.Drawing.Color.SandyBrown
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(8, 194)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox1.Size = New System.Drawing.Size(768, 89)
        Me.RichTextBox1.TabIndex = 3
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        Me.OptScr.BackColor = System.Drawing.Color.Chocolate
        Me.OptScr.Controls.Add(Me.RichTextBox5)
        Me.OptScr.Controls.Add(Me.RichTextBox4)
        Me.OptScr.Controls.Add(Me.RichTextBox3)
        Me.OptScr.Controls.Add(Me.GroupBox2)
        Me.OptScr.Controls.Add(Me.GroupBox1)
        Me.OptScr.Controls.Add(Me.GroupBox10)
        Me.OptScr.Location = New System.Drawing.Point(4, 22)
        Me.OptScr.Margin = New System.Windows.Forms.Padding(4)
        Me.OptScr.Name = "OptScr"
        Me.OptScr.Size = New System.Drawing.Size(787, 632)
        Me.OptScr.TabIndex = 6
        Me.OptScr.Text = "Screen"
        Me.RichTextBox5.BackColor = System.Drawing.Color.SandyBrown
        Me.RichTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox5.Location = New System.Drawing.Point(8, 542)
        Me.RichTextBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.ReadOnly = True
        Me.RichTextBox5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox5.Size = New System.Drawing.Size(768, 69)
        Me.RichTextBox5.TabIndex = 8
        Me.RichTextBox5.Text = resources.GetString("RichTextBox5.Text")
        Me.RichTextBox4.BackColor = System.Drawing.Color.SandyBrown
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox4.Location = New System.Drawing.Point(8, 394)
        Me.RichTextBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.ReadOnly = True
        Me.RichTextBox4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox4.Size = New System.Drawing.Size(768, 66)
        Me.RichTextBox4.TabIndex = 7
        Me.RichTextBox4.Text = resources.GetString("RichTextBox4.Text")
        Me.RichTextBox3.BackColor = System.Drawing.Color.SandyBrown
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.Location = New System.Drawing.Point(8, 130)
        Me.RichTextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox3.Size = New System.Drawing.Size(768, 148)
        Me.RichTextBox3.TabIndex = 6
        Me.RichTextBox3.Text = resources.GetString("RichTextBox3.Text")
        Me.GroupBox2.Controls.Add(Me.Label123)
        Me.GroupBox2.Controls.Add(Me.CheckBox45)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(8, 468)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(768, 66)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select how many numbers per row for Reverse Raffle."
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Location = New System.Drawing.Point(8, 44)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(116, 13)
        Me.Label123.TabIndex = 8
        Me.Label123.Text = "(25 in XL or XXL mode)"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox45.ForeColor = System.Drawing.Color.White
        Me.CheckBox45.Location = New System.Drawing.Point(447, 28)
        Me.CheckBox45.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(244, 20)
        Me.CheckBox45.TabIndex = 4
        Me.CheckBox45.Text = "Adjust row height to fill screen ?"
        Me.CheckBox45.UseVisualStyleBackColor = True
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(314, 28)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(95, 20)
        Me.RadioButton6.TabIndex = 2
        Me.RadioButton6.Text = "5 per Row"
        Me.RadioButton6.UseVisualStyleBackColor = True
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Location = New System.Drawing.Point(171, 28)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(103, 20)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "10 per Row"
        Me.RadioButton5.UseVisualStyleBackColor = True
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(24, 21)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(103, 20)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.Text = "20 per Row"
        Me.RadioButton4.UseVisualStyleBackColor = True
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.TextBox83)
        Me.GroupBox1.Controls.Add(Me.RadioWP7)
        Me.GroupBox1.Controls.Add(Me.RadioWP6)
        Me.GroupBox1.Controls.Add(Me.RadioWP1)
        Me.GroupBox1.Controls.Add(Me.RadioWP2)
        Me.GroupBox1.Controls.Add(Me.RadioWP3)
        Me.GroupBox1.Controls.Add(Me.RadioWP4)
        Me.GroupBox1.Controls.Add(Me.RadioWP5)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(8, 286)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(768, 100)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select the width of the Right Side Panel."
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(3, 56)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(485, 26)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Adjust the size of the Prize field on screen in pixels, providing more or less" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "space for the N" & _
    "ame/Number drawn. Not valid for Off or XS mode. (Default is 210px):"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox83.Location = New System.Drawing.Point(628, 66)
        Me.TextBox83.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(82, 22)
        Me.TextBox83.TabIndex = 40
        Me.TextBox83.Text = "210"
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RadioWP7.AutoSize = True
        Me.RadioWP7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioWP7.ForeColor = System.Drawing.Color.White
        Me.RadioWP7.Location = New System.Drawing.Point(628, 26)
        Me.RadioWP7.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioWP7.Name = "RadioWP7"
        Me.RadioWP7.Size = New System.Drawing.Size(110, 20)
        Me.RadioWP7.TabIndex = 6
        Me.RadioWP7.Text = "XXL(1600px)"
        Me.RadioWP7.UseVisualStyleBackColor = True
        Me.RadioWP6.AutoSize = True
        Me.RadioWP6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioWP6.ForeColor = System.Drawing.Color.White
        Me.RadioWP6.Location = New System.Drawing.Point(502, 26)
        Me.RadioWP6.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioWP6.Name = "RadioWP6"
        Me.RadioWP6.Size = New System.Drawing.Size(101, 20)
        Me.RadioWP6.TabIndex = 5
        Me.RadioWP6.Text = "XL(1200px)"
        Me.RadioWP6.UseVisualStyleBackColor = True
        Me.RadioWP1.AutoSize = True
        Me.RadioWP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioWP1.ForeColor = System.Drawing.Color.White
        Me.RadioWP1.Location = New System.Drawing.Point(5, 26)
        Me.RadioWP1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioWP1.Name = "RadioWP1"
    End Sub

End Class
