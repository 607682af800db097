Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(192, 66)
        Me.Label69.Margin = New System.Windows.Forms.Padding(0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(32, 22)
        Me.Label69.TabIndex = 52
        Me.Label69.Text = "000"
        Me.Label69.Visible = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Black
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label70.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(224, 66)
        Me.Label70.Margin = New System.Windows.Forms.Padding(0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(32, 22)
        Me.Label70.TabIndex = 53
        Me.Label70.Text = "000"
        Me.Label70.Visible = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Black
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label71.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(256, 66)
        Me.Label71.Margin = New System.Windows.Forms.Padding(0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(32, 22)
        Me.Label71.TabIndex = 54
        Me.Label71.Text = "000"
        Me.Label71.Visible = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Black
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label72.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(288, 66)
        Me.Label72.Margin = New System.Windows.Forms.Padding(0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(32, 22)
        Me.Label72.TabIndex = 55
        Me.Label72.Text = "000"
        Me.Label72.Visible = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Black
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label73.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(320, 66)
        Me.Label73.Margin = New System.Windows.Forms.Padding(0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(32, 22)
        Me.Label73.TabIndex = 56
        Me.Label73.Text = "000"
        Me.Label73.Visible = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Black
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label74.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(352, 66)
        Me.Label74.Margin = New System.Windows.Forms.Padding(0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(32, 22)
        Me.Label74.TabIndex = 57
        Me.Label74.Text = "000"
        Me.Label74.Visible = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Black
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label75.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(384, 66)
        Me.Label75.Margin = New System.Windows.Forms.Padding(0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(32, 22)
        Me.Label75.TabIndex = 58
        Me.Label75.Text = "000"
        Me.Label75.Visible = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Black
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label76.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(416, 66)
        Me.Label76.Margin = New System.Windows.Forms.Padding(0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(32, 22)
        Me.Label76.TabIndex = 59
        Me.Label76.Text = "000"
        Me.Label76.Visible = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Black
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label77.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(448, 66)
        Me.Label77.Margin = New System.Windows.Forms.Padding(0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(32, 22)
        Me.Label77.TabIndex = 60
        Me.Label77.Text = "000"
        Me.Label77.Visible = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Black
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label78.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(0, 88)
        Me.Label78.Margin = New System.Windows.Forms.Padding(0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(32, 22)
        Me.Label78.TabIndex = 61
        Me.Label78.Text = "000"
        Me.Label78.Visible = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Black
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label79.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(32, 88)
        Me.Label79.Margin = New System.Windows.Forms.Padding(0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(32, 22)
        Me.Label79.TabIndex = 62
        Me.Label79.Text = "000"
        Me.Label79.Visible = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Black
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label80.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(64, 88)
        Me.Label80.Margin = New System.Windows.Forms.Padding(0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(32, 22)
        Me.Label80.TabIndex = 63
        Me.Label80.Text = "000"
        Me.Label80.Visible = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Black
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label81.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(96, 88)
        Me.Label81.Margin = New System.Windows.Forms.Padding(0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(32, 22)
        Me.Label81.TabIndex = 64
        Me.Label81.Text = "000"
        Me.Label81.Visible = False
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Black
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label82.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Location = New System.Drawing.Point(128, 88)
        Me.Label82.Margin = New System.Windows.Forms.Padding(0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(32, 22)
        Me.Label82.TabIndex = 65
        Me.Label82.Text = "000"
        Me.Label82.Visible = False
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Black
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label83.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Location = New System.Drawing.Point(160, 88)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(32, 22)
        Me.Label83.TabIndex = 66
        Me.Label83.Text = "000"
        Me.Label83.Visible = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Black
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label84.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(192, 88)
        Me.Label84.Margin = New System.Windows.Forms.Padding(0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(32, 22)
        Me.Label84.TabIndex = 67
        Me.Label84.Text = "000"
        Me.Label84.Visible = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Black
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label85.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(224, 88)
        Me.Label85.Margin = New System.Windows.Forms.Padding(0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(32, 22)
        Me.Label85.TabIndex = 68
        Me.Label85.Text = "000"
        Me.Label85.Visible = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Black
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label86.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(256, 88)
        Me.Label86.Margin = New System.Windows.Forms.Padding(0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(32, 22)
        Me.Label86.TabIndex = 69
        Me.Label86.Text = "000"
        Me.Label86.Visible = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Black
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label87.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Location = New System.Drawing.Point(288, 88)
        Me.Label87.Margin = New System.Windows.Forms.Padding(0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(32, 22)
        Me.Label87.TabIndex = 70
        Me.Label87.Text = "000"
        Me.Label87.Visible = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Black
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label88.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Location = New System.Drawing.Point(320, 88)
        Me.Label88.Margin = New System.Windows.Forms.Padding(0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(32, 22)
        Me.Label88.TabIndex = 71
        Me.Label88.Text = "000"
        Me.Label88.Visible = False
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Black
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label89.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(352, 88)
        Me.Label89.Margin = New System.Windows.Forms.Padding(0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(32, 22)
        Me.Label89.TabIndex = 72
        Me.Label89.Text = "000"
        Me.Label89.Visible = False
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Black
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label90.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(384, 88)
        Me.Label90.Margin = New System.Windows.Forms.Padding(0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(32, 22)
        Me.Label90.TabIndex = 73
        Me.Label90.Text = "000"
        Me.Label90.Visible = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Black
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label91.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(416, 88)
        Me.Label91.Margin = New System.Windows.Forms.Padding(0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(32, 22)
        Me.Label91.TabIndex = 74
        Me.Label91.Text = "000"
        Me.Label91.Visible = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Black
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label92.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(448, 88)
        Me.Label92.Margin = New System.Windows.Forms.Padding(0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(32, 22)
        Me.Label92.TabIndex = 75
        Me.Label92.Text = "000"
        Me.Label92.Visible = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Black
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label93.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Location = New System.Drawing.Point(0, 110)
        Me.Label93.Margin = New System.Windows.Forms.Padding(0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(32, 22)
        Me.Label93.TabIndex = 76
        Me.Label93.Text = "000"
        Me.Label93.Visible = False
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Black
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label94.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Location = New System.Drawing.Point(32, 110)
        Me.Label94.Margin = New System.Windows.Forms.Padding(0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(32, 22)
        Me.Label94.TabIndex = 77
        Me.Label94.Text = "000"
        Me.Label94.Visible = False
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Black
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label95.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Location = New System.Drawing.Point(64, 110)
        Me.Label95.Margin = New System.Windows.Forms.Padding(0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(32, 22)
        Me.Label95.TabIndex = 78
        Me.Label95.Text = "000"
        Me.Label95.Visible = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Black
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label96.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(96, 110)
        Me.Label96.Margin = New System.Windows.Forms.Padding(0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(32, 22)
        Me.Label96.TabIndex = 79
        Me.Label96.Text = "000"
        Me.Label96.Visible = False
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Black
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label97.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Location = New System.Drawing.Point(128, 110)
        Me.Label97.Margin = New System.Windows.Forms.Padding(0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(32, 22)
        Me.Label97.TabIndex = 80
        Me.Label97.Text = "000"
        Me.Label97.Visible = False
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Black
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label98.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(160, 110)
        Me.Label98.Margin = New System.Windows.Forms.Padding(0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(32, 22)
        Me.Label98.TabIndex = 81
        Me.Label98.Text = "000"
        Me.Label98.Visible = False
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Black
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label99.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Location = New System.Drawing.Point(192, 110)
        Me.Label99.Margin = New System.Windows.Forms.Padding(0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(32, 22)
        Me.Label99.TabIndex = 82
        Me.Label99.Text = "000"
        Me.Label99.Visible = False
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Black
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label100.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Location = New System.Drawing.Point(224, 110)
        Me.Label100.Margin = New System.Windows.Forms.Padding(0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(32, 22)
        Me.Label100.TabIndex = 83
        Me.Label100.Text = "000"
        Me.Label100.Visible = False
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Black
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label101.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(256, 110)
        Me.Label101.Margin = New System.Windows.Forms.Padding(0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(32, 22)
        Me.Label101.TabIndex = 84
        Me.Label101.Text = "000"
        Me.Label101.Visible = False
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Black
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label102.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(288, 110)
        Me.Label102.Margin = New System.Windows.Forms.Padding(0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(32, 22)
        Me.Label102.TabIndex = 85
        Me.Label102.Text = "000"
        Me.Label102.Visible = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Black
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label103.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Location = New System.Drawing.Point(320, 110)
        Me.Label103.Margin = New System.Windows.Forms.Padding(0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(32, 22)
        Me.Label103.TabIndex = 86
        Me.Label103.Text = "000"
        Me.Label103.Visible = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Black
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label104.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Location = New System.Drawing.Point(352, 110)
        Me.Label104.Margin = New System.Windows.Forms.Padding(0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(32, 22)
        Me.Label104.TabIndex = 87
        Me.Label104.Text = "000"
        Me.Label104.Visible = False
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Black
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label105.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Location = New System.Drawing.Point(384, 110)
        Me.Label105.Margin = New System.Windows.Forms.Padding(0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(32, 22)
        Me.Label105.TabIndex = 88
        Me.Label105.Text = "000"
        Me.Label105.Visible = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Black
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label106.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Location = New System.Drawing.Point(416, 110)
        Me.Label106.Margin = New System.Windows.Forms.Padding(0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(32, 22)
        Me.Label106.TabIndex = 89
        Me.Label106.Text = "000"
        Me.Label106.Visible = False
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Black
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label107.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(448, 110)
        Me.Label107.Margin = New System.Windows.Forms.Padding(0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(32, 22)
        Me.Label107.TabIndex = 90
        Me.Label107.Text = "000"
        Me.Label107.Visible = False
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Black
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label108.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(0, 132)
        Me.Label108.Margin = New System.Windows.Forms.Padding(0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(32, 22)
        Me.Label108.TabIndex = 91
        Me.Label108.Text = "000"
        Me.Label108.Visible = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Black
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label109.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Location = New System.Drawing.Point(32, 132)
        Me.Label109.Margin = New System.Windows.Forms.Padding(0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(32, 22)
        Me.Label109.TabIndex = 92
        Me.Label109.Text = "000"
        Me.Label109.Visible = False
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Black
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label110.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(64, 132)
        Me.Label110.Margin = New System.Windows.Forms.Padding(0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(32, 22)
        Me.Label110.TabIndex = 93
        Me.Label110.Text = "000"
        Me.Label110.Visible = False
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Black
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label111.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(96, 132)
        Me.Label111.Margin = New System.Windows.Forms.Padding(0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(32, 22)
        Me.Label111.TabIndex = 94
        Me.Label111.Text = "000"
        Me.Label111.Visible = False
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Black
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label112.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Location = New System.Drawing.Point(128, 132)
        Me.Label112.Margin = New System.Windows.Forms.Padding(0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(32, 22)
        Me.Label112.TabIndex = 95
        Me.Label112.Text = "000"
        Me.Label112.Visible = False
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Black
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label113.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Location = New System.Drawing.Point(160, 132)
        Me.Label113.Margin = New System.Windows.Forms.Padding(0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(32, 22)
        Me.Label113.TabIndex = 96
        Me.Label113.Text = "000"
        Me.Label113.Visible = False
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Black
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label114.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Location = New System.Drawing.Point(192, 132)
        Me.Label114.Margin = New System.Windows.Forms.Padding(0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(32, 22)
        Me.Label114.TabIndex = 97
        Me.Label114.Text = "000"
        Me.Label114.Visible = False
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Black
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label115.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Location = New System.Drawing.Point(224, 132)
        Me.Label115.Margin = New System.Windows.Forms.Padding(0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(32, 22)
        Me.Label115.TabIndex = 98
        Me.Label115.Text = "000"
        Me.Label115.Visible = False
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Black
        Me.Label116.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label116.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Location = New System.Drawing.Point(256, 132)
        Me.Label116.Margin = New System.Windows.Forms.Padding(0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(32, 22)
        Me.Label116.TabIndex = 99
        Me.Label116.Text = "000"
        Me.Label116.Visible = False
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Black
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label117.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Location = New System.Drawing.Point(288, 132)
        Me.Label117.Margin = New System.Windows.Forms.Padding(0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(32, 22)
        Me.Label117.TabIndex = 100
        Me.Label117.Text = "000"
        Me.Label117.Visible = False
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Black
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label118.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.Location = New System.Drawing.Point(320, 132)
        Me.Label118.Margin = New System.Windows.Forms.Padding(0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(32, 22)
        Me.Label118.TabIndex = 101
        Me.Label118.Text = "000"
        Me.Label118.Visible = False
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Black
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label119.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Location = New System.Drawing.Point(352, 132)
        Me.Label119.Margin = New System.Windows.Forms.Padding(0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(32, 22)
        Me.Label119.TabIndex = 102
        Me.Label119.Text = "000"
        Me.Label119.Visible = False
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Black
        Me.Label120.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label120.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Location = New System.Drawing.Point(384, 132)
        Me.Label120.Margin = New System.Windows.Forms.Padding(0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(32, 22)
        Me.Label120.TabIndex = 103
        Me.Label120.Text = "000"
        Me.Label120.Visible = False
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Black
        Me.Label121.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label121.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Location = New System.Drawing.Point(416, 132)
        Me.Label121.Margin = New System.Windows.Forms.Padding(0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(32, 22)
        Me.Label121.TabIndex = 104
        Me.Label121.Text = "000"
        Me.Label121.Visible = False
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Black
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label122.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Location = New System.Drawing.Point(448, 132)
        Me.Label122.Margin = New System.Windows.Forms.Padding(0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(32, 22)
        Me.Label122.TabIndex = 105
        Me.Label122.Text = "000"
        Me.Label122.Visible = False
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Black
        Me.Label123.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label123.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Location = New System.Drawing.Point(0, 154)
        Me.Label123.Margin = New System.Windows.Forms.Padding(0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(32, 22)
        Me.Label123.TabIndex = 106
        Me.Label123.Text = "000"
        Me.Label123.Visible = False
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Black
        Me.Label124.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label124.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.Location = New System.Drawing.Point(32, 154)
        Me.Label124.Margin = New System.Windows.Forms.Padding(0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(32, 22)
        Me.Label124.TabIndex = 107
        Me.Label124.Text = "000"
        Me.Label124.Visible = False
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Black
        Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label125.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Location = New System.Drawing.Point(64, 154)
        Me.Label125.Margin = New System.Windows.Forms.Padding(0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(32, 22)
        Me.Label125.TabIndex = 108
        Me.Label125.Text = "000"
        Me.Label125.Visible = False
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Black
        Me.Label126.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label126.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Location = New System.Drawing.Point(96, 154)
        Me.Label126.Margin = New System.Windows.Forms.Padding(0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(32, 22)
        Me.Label126.TabIndex = 109
        Me.Label126.Text = "000"
        Me.Label126.Visible = False
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.Black
        Me.Label127.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label127.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Location = New System.Drawing.Point(128, 154)
        Me.Label127.Margin = New System.Windows.Forms.Padding(0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(32, 22)
        Me.Label127.TabIndex = 110
        Me.Label127.Text = "000"
        Me.Label127.Visible = False
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Black
        Me.Label128.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label128.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Location = New System.Drawing.Point(160, 154)
        Me.Label128.Margin = New System.Windows.Forms.Padding(0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(32, 22)
        Me.Label128.TabIndex = 111
        Me.Label128.Text = "000"
        Me.Label128.Visible = False
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.Black
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label129.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.White
        Me.Label129.Location = New System.Drawing.Point(192, 154)
        Me.Label129.Margin = New System.Windows.Forms.Padding(0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(32, 22)
        Me.Label129.TabIndex = 112
        Me.Label129.Text = "000"
        Me.Label129.Visible = False
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.Black
        Me.Label130.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label130.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.White
        Me.Label130.Location = New System.Drawing.Point(224, 154)
        Me.Label130.Margin = New System.Windows.Forms.Padding(0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(32, 22)
        Me.Label130.TabIndex = 113
        Me.Label130.Text = "000"
        Me.Label130.Visible = False
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.Black
        Me.Label131.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label131.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Location = New System.Drawing.Point(256, 154)
        Me.Label131.Margin = New System.Windows.Forms.Padding(0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(32, 22)
        Me.Label131.TabIndex = 114
        Me.Label131.Text = "000"
        Me.Label131.Visible = False
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.Black
        Me.Label132.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label132.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.White
        Me.Label132.Location = New System.Drawing.Point(288, 154)
        Me.Label132.Margin = New System.Windows.Forms.Padding(0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(32, 22)
        Me.Label132.TabIndex = 115
        Me.Label132.Text = "000"
        Me.Label132.Visible = False
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.Black
        Me.Label133.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label133.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.Location = New System.Drawing.Point(320, 154)
        Me.Label133.Margin = New System.Windows.Forms.Padding(0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(32, 22)
        Me.Label133.TabIndex = 116
        Me.Label133.Text = "000"
        Me.Label133.Visible = False
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.Black
        Me.Label134.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label134.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Location = New System.Drawing.Point(352, 154)
        Me.Label134.Margin = New System.Windows.Forms.Padding(0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(32, 22)
        Me.Label134.TabIndex = 117
        Me.Label134.Text = "000"
        Me.Label134.Visible = False
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Black
        Me.Label135.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label135.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.White
        Me.Label135.Location = New System.Drawing.Point(384, 154)
        Me.Label135.Margin = New System.Windows.Forms.Padding(0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(32, 22)
        Me.Label135.TabIndex = 118
        Me.Label135.Text = "000"
        Me.Label135.Visible = False
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Black
        Me.Label136.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label136.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.White
        Me.Label136.Location = New System.Drawing.Point(416, 154)
        Me.Label136.Margin = New System.Windows.Forms.Padding(0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(32, 22)
        Me.Label136.TabIndex = 119
        Me.Label136.Text = "000"
        Me.Label136.Visible = False
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.Color.Black
        Me.Label137.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label137.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.Location = New System.Drawing.Point(448, 154)
        Me.Label137.Margin = New System.Windows.Forms.Padding(0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(32, 22)
        Me.Label137.TabIndex = 120
        Me.Label137.Text = "000"
        Me.Label137.Visible = False
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.Color.Black
        Me.Label138.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label138.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.White
        Me.Label138.Location = New System.Drawing.Point(0, 176)
        Me.Label138.Margin = New System.Windows.Forms.Padding(0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(32, 22)
        Me.Label138.TabIndex = 121
        Me.Label138.Text = "000"
        Me.Label138.Visible = False
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.BackColor = System.Drawing.Color.Black
        Me.Label139.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label139.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.Location = New System.Drawing.Point(32, 176)
        Me.Label139.Margin = New System.Windows.Forms.Padding(0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(32, 22)
        Me.Label139.TabIndex = 122
        Me.Label139.Text = "000"
        Me.Label139.Visible = False
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.BackColor = System.Drawing.Color.Black
        Me.Label140.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label140.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.Location = New System.Drawing.Point(64, 176)
        Me.Label140.Margin = New System.Windows.Forms.Padding(0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(32, 22)
        Me.Label140.TabIndex = 123
        Me.Label140.Text = "000"
        Me.Label140.Visible = False
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Black
        Me.Label141.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label141.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.White
        Me.Label141.Location = New System.Drawing.Point(96, 176)
        Me.Label141.Margin = New System.Windows.Forms.Padding(0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(32, 22)
        Me.Label141.TabIndex = 124
        Me.Label141.Text = "000"
        Me.Label141.Visible = False
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.Black
        Me.Label142.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub

End Class
