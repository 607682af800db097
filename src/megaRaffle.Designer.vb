<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class megaRaffle
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.CheckBox42 = New System.Windows.Forms.CheckBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.CheckBox43 = New System.Windows.Forms.CheckBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.CheckBox44 = New System.Windows.Forms.CheckBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.CheckBox45 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(91, 75)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(159, 22)
        Me.TextBox2.TabIndex = 3
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(13, 43)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(57, 24)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "6th"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(91, 45)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(159, 22)
        Me.TextBox1.TabIndex = 5
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.White
        Me.CheckBox2.Location = New System.Drawing.Point(13, 73)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(57, 24)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "7th"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(91, 105)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(159, 22)
        Me.TextBox3.TabIndex = 7
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.White
        Me.CheckBox3.Location = New System.Drawing.Point(13, 103)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(57, 24)
        Me.CheckBox3.TabIndex = 6
        Me.CheckBox3.Text = "8th"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(91, 135)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(159, 22)
        Me.TextBox4.TabIndex = 9
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.Color.White
        Me.CheckBox4.Location = New System.Drawing.Point(13, 133)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(57, 24)
        Me.CheckBox4.TabIndex = 8
        Me.CheckBox4.Text = "9th"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(91, 165)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(159, 22)
        Me.TextBox5.TabIndex = 11
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.ForeColor = System.Drawing.Color.White
        Me.CheckBox5.Location = New System.Drawing.Point(13, 163)
        Me.CheckBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox5.TabIndex = 10
        Me.CheckBox5.Text = "10th"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(91, 195)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(159, 22)
        Me.TextBox6.TabIndex = 13
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.White
        Me.CheckBox6.Location = New System.Drawing.Point(13, 193)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox6.TabIndex = 12
        Me.CheckBox6.Text = "11th"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(91, 225)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(159, 22)
        Me.TextBox7.TabIndex = 15
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.ForeColor = System.Drawing.Color.White
        Me.CheckBox7.Location = New System.Drawing.Point(13, 223)
        Me.CheckBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox7.TabIndex = 14
        Me.CheckBox7.Text = "12th"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(91, 255)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(159, 22)
        Me.TextBox8.TabIndex = 17
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.ForeColor = System.Drawing.Color.White
        Me.CheckBox8.Location = New System.Drawing.Point(13, 253)
        Me.CheckBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox8.TabIndex = 16
        Me.CheckBox8.Text = "13th"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(91, 285)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(159, 22)
        Me.TextBox9.TabIndex = 29
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox10.ForeColor = System.Drawing.Color.White
        Me.CheckBox10.Location = New System.Drawing.Point(13, 313)
        Me.CheckBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox10.TabIndex = 28
        Me.CheckBox10.Text = "15th"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(91, 315)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(159, 22)
        Me.TextBox10.TabIndex = 27
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.ForeColor = System.Drawing.Color.White
        Me.CheckBox11.Location = New System.Drawing.Point(13, 343)
        Me.CheckBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox11.TabIndex = 26
        Me.CheckBox11.Text = "16th"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(91, 345)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(159, 22)
        Me.TextBox11.TabIndex = 25
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox12.ForeColor = System.Drawing.Color.White
        Me.CheckBox12.Location = New System.Drawing.Point(13, 373)
        Me.CheckBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox12.TabIndex = 24
        Me.CheckBox12.Text = "17th"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(91, 375)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(159, 22)
        Me.TextBox12.TabIndex = 23
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox13.ForeColor = System.Drawing.Color.White
        Me.CheckBox13.Location = New System.Drawing.Point(13, 403)
        Me.CheckBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox13.TabIndex = 22
        Me.CheckBox13.Text = "18th"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(91, 405)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(159, 22)
        Me.TextBox13.TabIndex = 21
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox14.ForeColor = System.Drawing.Color.White
        Me.CheckBox14.Location = New System.Drawing.Point(13, 433)
        Me.CheckBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox14.TabIndex = 20
        Me.CheckBox14.Text = "19th"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(91, 435)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(159, 22)
        Me.TextBox14.TabIndex = 19
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox15.ForeColor = System.Drawing.Color.White
        Me.CheckBox15.Location = New System.Drawing.Point(13, 463)
        Me.CheckBox15.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox15.TabIndex = 18
        Me.CheckBox15.Text = "20th"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(91, 465)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(159, 22)
        Me.TextBox15.TabIndex = 35
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.ForeColor = System.Drawing.Color.White
        Me.CheckBox9.Location = New System.Drawing.Point(13, 283)
        Me.CheckBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox9.TabIndex = 34
        Me.CheckBox9.Text = "14th"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(365, 44)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(159, 22)
        Me.TextBox16.TabIndex = 33
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox16.ForeColor = System.Drawing.Color.White
        Me.CheckBox16.Location = New System.Drawing.Point(287, 43)
        Me.CheckBox16.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox16.TabIndex = 32
        Me.CheckBox16.Text = "21st"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(365, 74)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(159, 22)
        Me.TextBox17.TabIndex = 31
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox17.ForeColor = System.Drawing.Color.White
        Me.CheckBox17.Location = New System.Drawing.Point(287, 73)
        Me.CheckBox17.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(71, 24)
        Me.CheckBox17.TabIndex = 30
        Me.CheckBox17.Text = "22nd"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(365, 104)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(159, 22)
        Me.TextBox18.TabIndex = 61
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox18.ForeColor = System.Drawing.Color.White
        Me.CheckBox18.Location = New System.Drawing.Point(287, 103)
        Me.CheckBox18.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(68, 24)
        Me.CheckBox18.TabIndex = 60
        Me.CheckBox18.Text = "23rd"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(365, 134)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(159, 22)
        Me.TextBox19.TabIndex = 59
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox19.ForeColor = System.Drawing.Color.White
        Me.CheckBox19.Location = New System.Drawing.Point(287, 133)
        Me.CheckBox19.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox19.TabIndex = 58
        Me.CheckBox19.Text = "24th"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(365, 164)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(159, 22)
        Me.TextBox20.TabIndex = 57
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox20.ForeColor = System.Drawing.Color.White
        Me.CheckBox20.Location = New System.Drawing.Point(287, 163)
        Me.CheckBox20.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox20.TabIndex = 56
        Me.CheckBox20.Text = "25th"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(365, 194)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(159, 22)
        Me.TextBox21.TabIndex = 55
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox21.ForeColor = System.Drawing.Color.White
        Me.CheckBox21.Location = New System.Drawing.Point(287, 193)
        Me.CheckBox21.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox21.TabIndex = 54
        Me.CheckBox21.Text = "26th"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(365, 224)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(159, 22)
        Me.TextBox22.TabIndex = 53
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox22.ForeColor = System.Drawing.Color.White
        Me.CheckBox22.Location = New System.Drawing.Point(287, 223)
        Me.CheckBox22.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox22.TabIndex = 52
        Me.CheckBox22.Text = "27th"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(365, 254)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(159, 22)
        Me.TextBox23.TabIndex = 51
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox23.ForeColor = System.Drawing.Color.White
        Me.CheckBox23.Location = New System.Drawing.Point(287, 253)
        Me.CheckBox23.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox23.TabIndex = 50
        Me.CheckBox23.Text = "28th"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(365, 284)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(159, 22)
        Me.TextBox24.TabIndex = 49
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox24.ForeColor = System.Drawing.Color.White
        Me.CheckBox24.Location = New System.Drawing.Point(287, 283)
        Me.CheckBox24.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox24.TabIndex = 48
        Me.CheckBox24.Text = "29th"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(365, 314)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(159, 22)
        Me.TextBox25.TabIndex = 47
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox25.ForeColor = System.Drawing.Color.White
        Me.CheckBox25.Location = New System.Drawing.Point(287, 313)
        Me.CheckBox25.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox25.TabIndex = 46
        Me.CheckBox25.Text = "30th"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(365, 344)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(159, 22)
        Me.TextBox26.TabIndex = 45
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox26.ForeColor = System.Drawing.Color.White
        Me.CheckBox26.Location = New System.Drawing.Point(287, 343)
        Me.CheckBox26.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox26.TabIndex = 44
        Me.CheckBox26.Text = "31st"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(365, 374)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(159, 22)
        Me.TextBox27.TabIndex = 43
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox27.ForeColor = System.Drawing.Color.White
        Me.CheckBox27.Location = New System.Drawing.Point(287, 373)
        Me.CheckBox27.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(71, 24)
        Me.CheckBox27.TabIndex = 42
        Me.CheckBox27.Text = "32nd"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(365, 404)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(159, 22)
        Me.TextBox28.TabIndex = 41
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox28.ForeColor = System.Drawing.Color.White
        Me.CheckBox28.Location = New System.Drawing.Point(287, 403)
        Me.CheckBox28.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(68, 24)
        Me.CheckBox28.TabIndex = 40
        Me.CheckBox28.Text = "33rd"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(365, 434)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(159, 22)
        Me.TextBox29.TabIndex = 39
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox29.ForeColor = System.Drawing.Color.White
        Me.CheckBox29.Location = New System.Drawing.Point(287, 433)
        Me.CheckBox29.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox29.TabIndex = 38
        Me.CheckBox29.Text = "34th"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(365, 464)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(159, 22)
        Me.TextBox30.TabIndex = 37
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox30.ForeColor = System.Drawing.Color.White
        Me.CheckBox30.Location = New System.Drawing.Point(287, 463)
        Me.CheckBox30.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox30.TabIndex = 36
        Me.CheckBox30.Text = "35th"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(640, 44)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(159, 22)
        Me.TextBox31.TabIndex = 91
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox31.ForeColor = System.Drawing.Color.White
        Me.CheckBox31.Location = New System.Drawing.Point(562, 43)
        Me.CheckBox31.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox31.TabIndex = 90
        Me.CheckBox31.Text = "36th"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(640, 75)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(159, 22)
        Me.TextBox32.TabIndex = 89
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox32.ForeColor = System.Drawing.Color.White
        Me.CheckBox32.Location = New System.Drawing.Point(562, 74)
        Me.CheckBox32.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox32.TabIndex = 88
        Me.CheckBox32.Text = "37th"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(640, 105)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(159, 22)
        Me.TextBox33.TabIndex = 87
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox33.ForeColor = System.Drawing.Color.White
        Me.CheckBox33.Location = New System.Drawing.Point(562, 104)
        Me.CheckBox33.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox33.TabIndex = 86
        Me.CheckBox33.Text = "38th"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(640, 135)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(159, 22)
        Me.TextBox34.TabIndex = 85
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox34.ForeColor = System.Drawing.Color.White
        Me.CheckBox34.Location = New System.Drawing.Point(562, 134)
        Me.CheckBox34.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox34.TabIndex = 84
        Me.CheckBox34.Text = "39th"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(640, 165)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(159, 22)
        Me.TextBox35.TabIndex = 83
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox35.ForeColor = System.Drawing.Color.White
        Me.CheckBox35.Location = New System.Drawing.Point(562, 164)
        Me.CheckBox35.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox35.TabIndex = 82
        Me.CheckBox35.Text = "40th"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(640, 195)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(159, 22)
        Me.TextBox36.TabIndex = 81
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox36.ForeColor = System.Drawing.Color.White
        Me.CheckBox36.Location = New System.Drawing.Point(562, 194)
        Me.CheckBox36.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox36.TabIndex = 80
        Me.CheckBox36.Text = "41st"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(640, 225)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(159, 22)
        Me.TextBox37.TabIndex = 79
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox37.ForeColor = System.Drawing.Color.White
        Me.CheckBox37.Location = New System.Drawing.Point(562, 224)
        Me.CheckBox37.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(71, 24)
        Me.CheckBox37.TabIndex = 78
        Me.CheckBox37.Text = "42nd"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(640, 255)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(159, 22)
        Me.TextBox38.TabIndex = 77
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox38.ForeColor = System.Drawing.Color.White
        Me.CheckBox38.Location = New System.Drawing.Point(562, 254)
        Me.CheckBox38.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(68, 24)
        Me.CheckBox38.TabIndex = 76
        Me.CheckBox38.Text = "43rd"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(640, 285)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(159, 22)
        Me.TextBox39.TabIndex = 75
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox39.ForeColor = System.Drawing.Color.White
        Me.CheckBox39.Location = New System.Drawing.Point(562, 284)
        Me.CheckBox39.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox39.TabIndex = 74
        Me.CheckBox39.Text = "44th"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(640, 315)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(159, 22)
        Me.TextBox40.TabIndex = 73
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox40.ForeColor = System.Drawing.Color.White
        Me.CheckBox40.Location = New System.Drawing.Point(562, 314)
        Me.CheckBox40.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox40.TabIndex = 72
        Me.CheckBox40.Text = "45th"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(640, 345)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(159, 22)
        Me.TextBox41.TabIndex = 71
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox41.ForeColor = System.Drawing.Color.White
        Me.CheckBox41.Location = New System.Drawing.Point(562, 344)
        Me.CheckBox41.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox41.TabIndex = 70
        Me.CheckBox41.Text = "46th"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(640, 375)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(159, 22)
        Me.TextBox42.TabIndex = 69
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox42.ForeColor = System.Drawing.Color.White
        Me.CheckBox42.Location = New System.Drawing.Point(562, 374)
        Me.CheckBox42.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox42.TabIndex = 68
        Me.CheckBox42.Text = "47th"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(640, 405)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(159, 22)
        Me.TextBox43.TabIndex = 67
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox43.ForeColor = System.Drawing.Color.White
        Me.CheckBox43.Location = New System.Drawing.Point(562, 404)
        Me.CheckBox43.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox43.TabIndex = 66
        Me.CheckBox43.Text = "48th"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(640, 435)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(159, 22)
        Me.TextBox44.TabIndex = 65
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox44.ForeColor = System.Drawing.Color.White
        Me.CheckBox44.Location = New System.Drawing.Point(562, 434)
        Me.CheckBox44.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox44.TabIndex = 64
        Me.CheckBox44.Text = "49th"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(640, 465)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(159, 22)
        Me.TextBox45.TabIndex = 63
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox45.ForeColor = System.Drawing.Color.White
        Me.CheckBox45.Location = New System.Drawing.Point(562, 464)
        Me.CheckBox45.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox45.TabIndex = 62
        Me.CheckBox45.Text = "50th"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(151, 516)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(240, 49)
        Me.Button1.TabIndex = 92
        Me.Button1.Text = "Save / Exit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(435, 516)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(240, 49)
        Me.Button5.TabIndex = 93
        Me.Button5.Text = "Cancel"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(9, 9)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(418, 20)
        Me.Label16.TabIndex = 94
        Me.Label16.Text = "Activate and specify the prize for each position :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'megaRaffle
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.ClientSize = New System.Drawing.Size(821, 591)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.CheckBox31)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.CheckBox32)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.CheckBox33)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.CheckBox34)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.CheckBox35)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.CheckBox36)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.CheckBox37)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.CheckBox38)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.CheckBox39)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.CheckBox40)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.CheckBox41)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.CheckBox42)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.CheckBox43)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.CheckBox44)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.CheckBox45)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.CheckBox18)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.CheckBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.CheckBox20)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.CheckBox21)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.CheckBox22)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.CheckBox23)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.CheckBox24)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.CheckBox25)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.CheckBox26)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.CheckBox27)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.CheckBox28)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.CheckBox29)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.CheckBox30)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.CheckBox16)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.CheckBox17)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.CheckBox14)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.CheckBox15)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(15, 15)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "megaRaffle"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Mega Raffle"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
