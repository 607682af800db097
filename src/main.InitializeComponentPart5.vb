Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label214
        '
        Me.Label214.Size = New System.Drawing.Size(32, 22)
        Me.Label214.TabIndex = 197
        Me.Label214.Text = "000"
        Me.Label214.Visible = False
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.BackColor = System.Drawing.Color.Black
        Me.Label215.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label215.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.White
        Me.Label215.Location = New System.Drawing.Point(64, 286)
        Me.Label215.Margin = New System.Windows.Forms.Padding(0)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(32, 22)
        Me.Label215.TabIndex = 198
        Me.Label215.Text = "000"
        Me.Label215.Visible = False
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.BackColor = System.Drawing.Color.Black
        Me.Label216.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label216.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.White
        Me.Label216.Location = New System.Drawing.Point(96, 286)
        Me.Label216.Margin = New System.Windows.Forms.Padding(0)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(32, 22)
        Me.Label216.TabIndex = 199
        Me.Label216.Text = "000"
        Me.Label216.Visible = False
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.BackColor = System.Drawing.Color.Black
        Me.Label217.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label217.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.White
        Me.Label217.Location = New System.Drawing.Point(128, 286)
        Me.Label217.Margin = New System.Windows.Forms.Padding(0)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(32, 22)
        Me.Label217.TabIndex = 200
        Me.Label217.Text = "000"
        Me.Label217.Visible = False
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.BackColor = System.Drawing.Color.Black
        Me.Label219.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label219.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.White
        Me.Label219.Location = New System.Drawing.Point(160, 286)
        Me.Label219.Margin = New System.Windows.Forms.Padding(0)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(32, 22)
        Me.Label219.TabIndex = 201
        Me.Label219.Text = "000"
        Me.Label219.Visible = False
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.BackColor = System.Drawing.Color.Black
        Me.Label220.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label220.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.White
        Me.Label220.Location = New System.Drawing.Point(192, 286)
        Me.Label220.Margin = New System.Windows.Forms.Padding(0)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(32, 22)
        Me.Label220.TabIndex = 202
        Me.Label220.Text = "000"
        Me.Label220.Visible = False
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.BackColor = System.Drawing.Color.Black
        Me.Label221.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label221.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.ForeColor = System.Drawing.Color.White
        Me.Label221.Location = New System.Drawing.Point(224, 286)
        Me.Label221.Margin = New System.Windows.Forms.Padding(0)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(32, 22)
        Me.Label221.TabIndex = 203
        Me.Label221.Text = "000"
        Me.Label221.Visible = False
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.BackColor = System.Drawing.Color.Black
        Me.Label222.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label222.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.White
        Me.Label222.Location = New System.Drawing.Point(256, 286)
        Me.Label222.Margin = New System.Windows.Forms.Padding(0)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(32, 22)
        Me.Label222.TabIndex = 204
        Me.Label222.Text = "000"
        Me.Label222.Visible = False
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.BackColor = System.Drawing.Color.Black
        Me.Label223.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label223.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.ForeColor = System.Drawing.Color.White
        Me.Label223.Location = New System.Drawing.Point(288, 286)
        Me.Label223.Margin = New System.Windows.Forms.Padding(0)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(32, 22)
        Me.Label223.TabIndex = 205
        Me.Label223.Text = "000"
        Me.Label223.Visible = False
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.BackColor = System.Drawing.Color.Black
        Me.Label224.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label224.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.ForeColor = System.Drawing.Color.White
        Me.Label224.Location = New System.Drawing.Point(320, 286)
        Me.Label224.Margin = New System.Windows.Forms.Padding(0)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(32, 22)
        Me.Label224.TabIndex = 206
        Me.Label224.Text = "000"
        Me.Label224.Visible = False
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.BackColor = System.Drawing.Color.Black
        Me.Label225.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label225.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.White
        Me.Label225.Location = New System.Drawing.Point(352, 286)
        Me.Label225.Margin = New System.Windows.Forms.Padding(0)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(32, 22)
        Me.Label225.TabIndex = 207
        Me.Label225.Text = "000"
        Me.Label225.Visible = False
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.BackColor = System.Drawing.Color.Black
        Me.Label226.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label226.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.ForeColor = System.Drawing.Color.White
        Me.Label226.Location = New System.Drawing.Point(384, 286)
        Me.Label226.Margin = New System.Windows.Forms.Padding(0)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(32, 22)
        Me.Label226.TabIndex = 208
        Me.Label226.Text = "000"
        Me.Label226.Visible = False
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.BackColor = System.Drawing.Color.Black
        Me.Label227.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label227.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.ForeColor = System.Drawing.Color.White
        Me.Label227.Location = New System.Drawing.Point(416, 286)
        Me.Label227.Margin = New System.Windows.Forms.Padding(0)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(32, 22)
        Me.Label227.TabIndex = 209
        Me.Label227.Text = "000"
        Me.Label227.Visible = False
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.BackColor = System.Drawing.Color.Black
        Me.Label228.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label228.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.White
        Me.Label228.Location = New System.Drawing.Point(448, 286)
        Me.Label228.Margin = New System.Windows.Forms.Padding(0)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(32, 22)
        Me.Label228.TabIndex = 210
        Me.Label228.Text = "000"
        Me.Label228.Visible = False
        '
        'Label218
        '
        Me.Label218.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label218.AutoSize = True
        Me.Label218.BackColor = System.Drawing.Color.LightGray
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label218, 3)
        Me.Label218.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label218.Location = New System.Drawing.Point(3, 335)
        Me.Label218.Margin = New System.Windows.Forms.Padding(3, 5, 12, 0)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(479, 25)
        Me.Label218.TabIndex = 21
        Me.Label218.Text = "Last Man Standing Draw :"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label218.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(3, 579)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(194, 91)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'SplitContainer1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.SplitContainer1, 2)
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(203, 579)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button5)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.Black
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Size = New System.Drawing.Size(896, 91)
        Me.SplitContainer1.SplitterDistance = 25
        Me.SplitContainer1.TabIndex = 12
        '
        'Button5
        '
        Me.Button5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button5.Location = New System.Drawing.Point(405, -1)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(479, 23)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "Start The Draw"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 32.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.MaximumSize = New System.Drawing.Size(0, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1296, 49)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Advertising text to be placed in Advert.txt file and set within Options."
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.InitialImage = Nothing
        Me.PictureBox3.Location = New System.Drawing.Point(200, 0)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(402, 576)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 13
        Me.PictureBox3.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 200
        '
        'Timer2
        '
        Me.Timer2.Interval = 300
        '
        'Timer3
        '
        Me.Timer3.Interval = 1200
        '
        'Timer4
        '
        Me.Timer4.Interval = 3000
        '
        'Timer5
        '
        Me.Timer5.Interval = 300
        '
        'Timer6
        '
        Me.Timer6.Interval = 3000
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.BackColor = System.Drawing.Color.Black
        Me.Label229.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label229.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.White
        Me.Label229.Location = New System.Drawing.Point(0, 308)
        Me.Label229.Margin = New System.Windows.Forms.Padding(0)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(32, 22)
        Me.Label229.TabIndex = 211
        Me.Label229.Text = "000"
        Me.Label229.Visible = False
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.BackColor = System.Drawing.Color.Black
        Me.Label230.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label230.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.ForeColor = System.Drawing.Color.White
        Me.Label230.Location = New System.Drawing.Point(32, 308)
        Me.Label230.Margin = New System.Windows.Forms.Padding(0)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(32, 22)
        Me.Label230.TabIndex = 212
        Me.Label230.Text = "000"
        Me.Label230.Visible = False
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.BackColor = System.Drawing.Color.Black
        Me.Label231.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label231.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.White
        Me.Label231.Location = New System.Drawing.Point(64, 308)
        Me.Label231.Margin = New System.Windows.Forms.Padding(0)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(32, 22)
        Me.Label231.TabIndex = 213
        Me.Label231.Text = "000"
        Me.Label231.Visible = False
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.BackColor = System.Drawing.Color.Black
        Me.Label232.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label232.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.ForeColor = System.Drawing.Color.White
        Me.Label232.Location = New System.Drawing.Point(96, 308)
        Me.Label232.Margin = New System.Windows.Forms.Padding(0)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(32, 22)
        Me.Label232.TabIndex = 214
        Me.Label232.Text = "000"
        Me.Label232.Visible = False
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.BackColor = System.Drawing.Color.Black
        Me.Label233.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label233.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.ForeColor = System.Drawing.Color.White
        Me.Label233.Location = New System.Drawing.Point(128, 308)
        Me.Label233.Margin = New System.Windows.Forms.Padding(0)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(32, 22)
        Me.Label233.TabIndex = 215
        Me.Label233.Text = "000"
        Me.Label233.Visible = False
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.BackColor = System.Drawing.Color.Black
        Me.Label234.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label234.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.White
        Me.Label234.Location = New System.Drawing.Point(160, 308)
        Me.Label234.Margin = New System.Windows.Forms.Padding(0)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(32, 22)
        Me.Label234.TabIndex = 216
        Me.Label234.Text = "000"
        Me.Label234.Visible = False
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.BackColor = System.Drawing.Color.Black
        Me.Label235.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label235.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.ForeColor = System.Drawing.Color.White
        Me.Label235.Location = New System.Drawing.Point(192, 308)
        Me.Label235.Margin = New System.Windows.Forms.Padding(0)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(32, 22)
        Me.Label235.TabIndex = 217
        Me.Label235.Text = "000"
        Me.Label235.Visible = False
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.BackColor = System.Drawing.Color.Black
        Me.Label236.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label236.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.White
        Me.Label236.Location = New System.Drawing.Point(224, 308)
        Me.Label236.Margin = New System.Windows.Forms.Padding(0)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(32, 22)
        Me.Label236.TabIndex = 218
        Me.Label236.Text = "000"
        Me.Label236.Visible = False
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.BackColor = System.Drawing.Color.Black
        Me.Label237.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label237.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.ForeColor = System.Drawing.Color.White
        Me.Label237.Location = New System.Drawing.Point(256, 308)
        Me.Label237.Margin = New System.Windows.Forms.Padding(0)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(32, 22)
        Me.Label237.TabIndex = 219
        Me.Label237.Text = "000"
        Me.Label237.Visible = False
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.BackColor = System.Drawing.Color.Black
        Me.Label238.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label238.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.White
        Me.Label238.Location = New System.Drawing.Point(288, 308)
        Me.Label238.Margin = New System.Windows.Forms.Padding(0)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(32, 22)
        Me.Label238.TabIndex = 220
        Me.Label238.Text = "000"
        Me.Label238.Visible = False
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.BackColor = System.Drawing.Color.Black
        Me.Label239.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label239.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.ForeColor = System.Drawing.Color.White
        Me.Label239.Location = New System.Drawing.Point(320, 308)
        Me.Label239.Margin = New System.Windows.Forms.Padding(0)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(32, 22)
        Me.Label239.TabIndex = 221
        Me.Label239.Text = "000"
        Me.Label239.Visible = False
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.BackColor = System.Drawing.Color.Black
        Me.Label240.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label240.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.White
        Me.Label240.Location = New System.Drawing.Point(352, 308)
        Me.Label240.Margin = New System.Windows.Forms.Padding(0)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(32, 22)
        Me.Label240.TabIndex = 222
        Me.Label240.Text = "000"
        Me.Label240.Visible = False
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.BackColor = System.Drawing.Color.Black
        Me.Label241.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label241.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.ForeColor = System.Drawing.Color.White
        Me.Label241.Location = New System.Drawing.Point(384, 308)
        Me.Label241.Margin = New System.Windows.Forms.Padding(0)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(32, 22)
        Me.Label241.TabIndex = 223
        Me.Label241.Text = "000"
        Me.Label241.Visible = False
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.BackColor = System.Drawing.Color.Black
        Me.Label242.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label242.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.ForeColor = System.Drawing.Color.White
        Me.Label242.Location = New System.Drawing.Point(416, 308)
        Me.Label242.Margin = New System.Windows.Forms.Padding(0)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(32, 22)
        Me.Label242.TabIndex = 224
        Me.Label242.Text = "000"
        Me.Label242.Visible = False
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.BackColor = System.Drawing.Color.Black
        Me.Label243.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label243.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.ForeColor = System.Drawing.Color.White
        Me.Label243.Location = New System.Drawing.Point(448, 308)
        Me.Label243.Margin = New System.Windows.Forms.Padding(0)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(32, 22)
        Me.Label243.TabIndex = 225
        Me.Label243.Text = "000"
        Me.Label243.Visible = False
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.BackColor = System.Drawing.Color.Black
        Me.Label244.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label244.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.ForeColor = System.Drawing.Color.White
        Me.Label244.Location = New System.Drawing.Point(0, 330)
        Me.Label244.Margin = New System.Windows.Forms.Padding(0)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(32, 22)
        Me.Label244.TabIndex = 226
        Me.Label244.Text = "000"
        Me.Label244.Visible = False
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.BackColor = System.Drawing.Color.Black
        Me.Label245.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label245.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.ForeColor = System.Drawing.Color.White
        Me.Label245.Location = New System.Drawing.Point(32, 330)
        Me.Label245.Margin = New System.Windows.Forms.Padding(0)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(32, 22)
        Me.Label245.TabIndex = 227
        Me.Label245.Text = "000"
        Me.Label245.Visible = False
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.BackColor = System.Drawing.Color.Black
        Me.Label246.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label246.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.White
        Me.Label246.Location = New System.Drawing.Point(64, 330)
        Me.Label246.Margin = New System.Windows.Forms.Padding(0)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(32, 22)
        Me.Label246.TabIndex = 228
        Me.Label246.Text = "000"
        Me.Label246.Visible = False
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.BackColor = System.Drawing.Color.Black
        Me.Label247.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label247.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.ForeColor = System.Drawing.Color.White
        Me.Label247.Location = New System.Drawing.Point(96, 330)
        Me.Label247.Margin = New System.Windows.Forms.Padding(0)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(32, 22)
        Me.Label247.TabIndex = 229
        Me.Label247.Text = "000"
        Me.Label247.Visible = False
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.BackColor = System.Drawing.Color.Black
        Me.Label248.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label248.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.ForeColor = System.Drawing.Color.White
        Me.Label248.Location = New System.Drawing.Point(128, 330)
        Me.Label248.Margin = New System.Windows.Forms.Padding(0)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(32, 22)
        Me.Label248.TabIndex = 230
        Me.Label248.Text = "000"
        Me.Label248.Visible = False
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.BackColor = System.Drawing.Color.Black
        Me.Label249.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label249.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.ForeColor = System.Drawing.Color.White
        Me.Label249.Location = New System.Drawing.Point(160, 330)
        Me.Label249.Margin = New System.Windows.Forms.Padding(0)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(32, 22)
        Me.Label249.TabIndex = 231
        Me.Label249.Text = "000"
        Me.Label249.Visible = False
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.BackColor = System.Drawing.Color.Black
        Me.Label250.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label250.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.ForeColor = System.Drawing.Color.White
        Me.Label250.Location = New System.Drawing.Point(192, 330)
        Me.Label250.Margin = New System.Windows.Forms.Padding(0)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(32, 22)
        Me.Label250.TabIndex = 232
        Me.Label250.Text = "000"
        Me.Label250.Visible = False
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.BackColor = System.Drawing.Color.Black
        Me.Label251.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label251.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.ForeColor = System.Drawing.Color.White
        Me.Label251.Location = New System.Drawing.Point(224, 330)
        Me.Label251.Margin = New System.Windows.Forms.Padding(0)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(32, 22)
        Me.Label251.TabIndex = 233
        Me.Label251.Text = "000"
        Me.Label251.Visible = False
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.BackColor = System.Drawing.Color.Black
        Me.Label252.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label252.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.ForeColor = System.Drawing.Color.White
        Me.Label252.Location = New System.Drawing.Point(256, 330)
        Me.Label252.Margin = New System.Windows.Forms.Padding(0)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(32, 22)
        Me.Label252.TabIndex = 234
        Me.Label252.Text = "000"
        Me.Label252.Visible = False
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.BackColor = System.Drawing.Color.Black
        Me.Label253.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label253.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.ForeColor = System.Drawing.Color.White
        Me.Label253.Location = New System.Drawing.Point(288, 330)
        Me.Label253.Margin = New System.Windows.Forms.Padding(0)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(32, 22)
        Me.Label253.TabIndex = 235
        Me.Label253.Text = "000"
        Me.Label253.Visible = False
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.BackColor = System.Drawing.Color.Black
        Me.Label254.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label254.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.ForeColor = System.Drawing.Color.White
        Me.Label254.Location = New System.Drawing.Point(320, 330)
        Me.Label254.Margin = New System.Windows.Forms.Padding(0)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(32, 22)
        Me.Label254.TabIndex = 236
        Me.Label254.Text = "000"
        Me.Label254.Visible = False
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.BackColor = System.Drawing.Color.Black
        Me.Label255.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label255.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.ForeColor = System.Drawing.Color.White
        Me.Label255.Location = New System.Drawing.Point(352, 330)
        Me.Label255.Margin = New System.Windows.Forms.Padding(0)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(32, 22)
        Me.Label255.TabIndex = 237
        Me.Label255.Text = "000"
        Me.Label255.Visible = False
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.BackColor = System.Drawing.Color.Black
        Me.Label256.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label256.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.White
        Me.Label256.Location = New System.Drawing.Point(384, 330)
        Me.Label256.Margin = New System.Windows.Forms.Padding(0)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(32, 22)
        Me.Label256.TabIndex = 238
        Me.Label256.Text = "000"
        Me.Label256.Visible = False
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.BackColor = System.Drawing.Color.Black
        Me.Label257.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label257.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.ForeColor = System.Drawing.Color.White
        Me.Label257.Location = New System.Drawing.Point(416, 330)
        Me.Label257.Margin = New System.Windows.Forms.Padding(0)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(32, 22)
        Me.Label257.TabIndex = 239
        Me.Label257.Text = "000"
        Me.Label257.Visible = False
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.BackColor = System.Drawing.Color.Black
        Me.Label258.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label258.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.ForeColor = System.Drawing.Color.White
        Me.Label258.Location = New System.Drawing.Point(448, 330)
        Me.Label258.Margin = New System.Windows.Forms.Padding(0)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(32, 22)
        Me.Label258.TabIndex = 240
        Me.Label258.Text = "000"
        Me.Label258.Visible = False
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.BackColor = System.Drawing.Color.Black
        Me.Label259.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label259.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.ForeColor = System.Drawing.Color.White
        Me.Label259.Location = New System.Drawing.Point(0, 352)
        Me.Label259.Margin = New System.Windows.Forms.Padding(0)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(32, 22)
        Me.Label259.TabIndex = 241
        Me.Label259.Text = "000"
        Me.Label259.Visible = False
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.BackColor = System.Drawing.Color.Black
        Me.Label260.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label260.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.ForeColor = System.Drawing.Color.White
        Me.Label260.Location = New System.Drawing.Point(32, 352)
        Me.Label260.Margin = New System.Windows.Forms.Padding(0)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(32, 22)
        Me.Label260.TabIndex = 242
        Me.Label260.Text = "000"
        Me.Label260.Visible = False
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.BackColor = System.Drawing.Color.Black
        Me.Label261.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label261.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.ForeColor = System.Drawing.Color.White
        Me.Label261.Location = New System.Drawing.Point(64, 352)
        Me.Label261.Margin = New System.Windows.Forms.Padding(0)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(32, 22)
        Me.Label261.TabIndex = 243
        Me.Label261.Text = "000"
        Me.Label261.Visible = False
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.BackColor = System.Drawing.Color.Black
        Me.Label262.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label262.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.ForeColor = System.Drawing.Color.White
        Me.Label262.Location = New System.Drawing.Point(96, 352)
        Me.Label262.Margin = New System.Windows.Forms.Padding(0)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(32, 22)
        Me.Label262.TabIndex = 244
        Me.Label262.Text = "000"
        Me.Label262.Visible = False
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.BackColor = System.Drawing.Color.Black
        Me.Label263.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label263.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.White
        Me.Label263.Location = New System.Drawing.Point(128, 352)
        Me.Label263.Margin = New System.Windows.Forms.Padding(0)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(32, 22)
        Me.Label263.TabIndex = 245
        Me.Label263.Text = "000"
        Me.Label263.Visible = False
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.BackColor = System.Drawing.Color.Black
        Me.Label264.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label264.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.ForeColor = System.Drawing.Color.White
        Me.Label264.Location = New System.Drawing.Point(160, 352)
        Me.Label264.Margin = New System.Windows.Forms.Padding(0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(32, 22)
        Me.Label264.TabIndex = 246
        Me.Label264.Text = "000"
        Me.Label264.Visible = False
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.BackColor = System.Drawing.Color.Black
        Me.Label265.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label265.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.ForeColor = System.Drawing.Color.White
        Me.Label265.Location = New System.Drawing.Point(192, 352)
        Me.Label265.Margin = New System.Windows.Forms.Padding(0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(32, 22)
        Me.Label265.TabIndex = 247
        Me.Label265.Text = "000"
        Me.Label265.Visible = False
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.BackColor = System.Drawing.Color.Black
        Me.Label266.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label266.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.ForeColor = System.Drawing.Color.White
        Me.Label266.Location = New System.Drawing.Point(224, 352)
        Me.Label266.Margin = New System.Windows.Forms.Padding(0)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(32, 22)
        Me.Label266.TabIndex = 248
        Me.Label266.Text = "000"
        Me.Label266.Visible = False
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.BackColor = System.Drawing.Color.Black
        Me.Label267.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label267.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.ForeColor = System.Drawing.Color.White
        Me.Label267.Location = New System.Drawing.Point(256, 352)
        Me.Label267.Margin = New System.Windows.Forms.Padding(0)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(32, 22)
        Me.Label267.TabIndex = 249
        Me.Label267.Text = "000"
        Me.Label267.Visible = False
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.BackColor = System.Drawing.Color.Black
        Me.Label268.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label268.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.ForeColor = System.Drawing.Color.White
        Me.Label268.Location = New System.Drawing.Point(288, 352)
        Me.Label268.Margin = New System.Windows.Forms.Padding(0)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(32, 22)
        Me.Label268.TabIndex = 250
        Me.Label268.Text = "000"
        Me.Label268.Visible = False
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.BackColor = System.Drawing.Color.Black
        Me.Label269.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label269.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.ForeColor = System.Drawing.Color.White
        Me.Label269.Location = New System.Drawing.Point(320, 352)
        Me.Label269.Margin = New System.Windows.Forms.Padding(0)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(32, 22)
        Me.Label269.TabIndex = 251
        Me.Label269.Text = "000"
        Me.Label269.Visible = False
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.BackColor = System.Drawing.Color.Black
        Me.Label270.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label270.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.ForeColor = System.Drawing.Color.White
        Me.Label270.Location = New System.Drawing.Point(352, 352)
        Me.Label270.Margin = New System.Windows.Forms.Padding(0)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(32, 22)
        Me.Label270.TabIndex = 252
        Me.Label270.Text = "000"
        Me.Label270.Visible = False
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.BackColor = System.Drawing.Color.Black
        Me.Label271.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label271.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.ForeColor = System.Drawing.Color.White
        Me.Label271.Location = New System.Drawing.Point(384, 352)
        Me.Label271.Margin = New System.Windows.Forms.Padding(0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(32, 22)
        Me.Label271.TabIndex = 253
        Me.Label271.Text = "000"
        Me.Label271.Visible = False
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.BackColor = System.Drawing.Color.Black
        Me.Label272.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label272.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.ForeColor = System.Drawing.Color.White
        Me.Label272.Location = New System.Drawing.Point(416, 352)
        Me.Label272.Margin = New System.Windows.Forms.Padding(0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(32, 22)
        Me.Label272.TabIndex = 254
        Me.Label272.Text = "000"
        Me.Label272.Visible = False
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.BackColor = System.Drawing.Color.Black
        Me.Label273.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label273.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.ForeColor = System.Drawing.Color.White
        Me.Label273.Location = New System.Drawing.Point(448, 352)
        Me.Label273.Margin = New System.Windows.Forms.Padding(0)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(32, 22)
        Me.Label273.TabIndex = 255
        Me.Label273.Text = "000"
        Me.Label273.Visible = False
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.BackColor = System.Drawing.Color.Black
        Me.Label274.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label274.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.ForeColor = System.Drawing.Color.White
        Me.Label274.Location = New System.Drawing.Point(0, 374)
        Me.Label274.Margin = New System.Windows.Forms.Padding(0)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(32, 22)
        Me.Label274.TabIndex = 256
        Me.Label274.Text = "000"
        Me.Label274.Visible = False
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.BackColor = System.Drawing.Color.Black
        Me.Label275.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label275.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.ForeColor = System.Drawing.Color.White
        Me.Label275.Location = New System.Drawing.Point(32, 374)
        Me.Label275.Margin = New System.Windows.Forms.Padding(0)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(32, 22)
        Me.Label275.TabIndex = 257
        Me.Label275.Text = "000"
        Me.Label275.Visible = False
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.BackColor = System.Drawing.Color.Black
        Me.Label276.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label276.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.ForeColor = System.Drawing.Color.White
        Me.Label276.Location = New System.Drawing.Point(64, 374)
        Me.Label276.Margin = New System.Windows.Forms.Padding(0)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(32, 22)
        Me.Label276.TabIndex = 258
        Me.Label276.Text = "000"
        Me.Label276.Visible = False
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.BackColor = System.Drawing.Color.Black
        Me.Label277.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label277.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.ForeColor = System.Drawing.Color.White
        Me.Label277.Location = New System.Drawing.Point(96, 374)
        Me.Label277.Margin = New System.Windows.Forms.Padding(0)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(32, 22)
        Me.Label277.TabIndex = 259
        Me.Label277.Text = "000"
        Me.Label277.Visible = False
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.BackColor = System.Drawing.Color.Black
        Me.Label278.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label278.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.ForeColor = System.Drawing.Color.White
        Me.Label278.Location = New System.Drawing.Point(128, 374)
        Me.Label278.Margin = New System.Windows.Forms.Padding(0)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(32, 22)
        Me.Label278.TabIndex = 260
        Me.Label278.Text = "000"
        Me.Label278.Visible = False
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.BackColor = System.Drawing.Color.Black
        Me.Label279.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label279.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.ForeColor = System.Drawing.Color.White
        Me.Label279.Location = New System.Drawing.Point(160, 374)
        Me.Label279.Margin = New System.Windows.Forms.Padding(0)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(32, 22)
        Me.Label279.TabIndex = 261
        Me.Label279.Text = "000"
        Me.Label279.Visible = False
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.BackColor = System.Drawing.Color.Black
        Me.Label280.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label280.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.White
        Me.Label280.Location = New System.Drawing.Point(192, 374)
        Me.Label280.Margin = New System.Windows.Forms.Padding(0)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(32, 22)
        Me.Label280.TabIndex = 262
        Me.Label280.Text = "000"
        Me.Label280.Visible = False
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.BackColor = System.Drawing.Color.Black
        Me.Label281.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label281.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.ForeColor = System.Drawing.Color.White
        Me.Label281.Location = New System.Drawing.Point(224, 374)
        Me.Label281.Margin = New System.Windows.Forms.Padding(0)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(32, 22)
        Me.Label281.TabIndex = 263
        Me.Label281.Text = "000"
        Me.Label281.Visible = False
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.BackColor = System.Drawing.Color.Black
        Me.Label282.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub

End Class
