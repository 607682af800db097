Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.White
        Me.Label142.Location = New System.Drawing.Point(128, 176)
        Me.Label142.Margin = New System.Windows.Forms.Padding(0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(32, 22)
        Me.Label142.TabIndex = 125
        Me.Label142.Text = "000"
        Me.Label142.Visible = False
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Black
        Me.Label143.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label143.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.White
        Me.Label143.Location = New System.Drawing.Point(160, 176)
        Me.Label143.Margin = New System.Windows.Forms.Padding(0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(32, 22)
        Me.Label143.TabIndex = 126
        Me.Label143.Text = "000"
        Me.Label143.Visible = False
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Black
        Me.Label144.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label144.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.White
        Me.Label144.Location = New System.Drawing.Point(192, 176)
        Me.Label144.Margin = New System.Windows.Forms.Padding(0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(32, 22)
        Me.Label144.TabIndex = 127
        Me.Label144.Text = "000"
        Me.Label144.Visible = False
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Black
        Me.Label145.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label145.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.Location = New System.Drawing.Point(224, 176)
        Me.Label145.Margin = New System.Windows.Forms.Padding(0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(32, 22)
        Me.Label145.TabIndex = 128
        Me.Label145.Text = "000"
        Me.Label145.Visible = False
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Black
        Me.Label146.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label146.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Location = New System.Drawing.Point(256, 176)
        Me.Label146.Margin = New System.Windows.Forms.Padding(0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(32, 22)
        Me.Label146.TabIndex = 129
        Me.Label146.Text = "000"
        Me.Label146.Visible = False
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Black
        Me.Label147.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label147.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.Location = New System.Drawing.Point(288, 176)
        Me.Label147.Margin = New System.Windows.Forms.Padding(0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(32, 22)
        Me.Label147.TabIndex = 130
        Me.Label147.Text = "000"
        Me.Label147.Visible = False
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Black
        Me.Label148.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label148.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.White
        Me.Label148.Location = New System.Drawing.Point(320, 176)
        Me.Label148.Margin = New System.Windows.Forms.Padding(0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(32, 22)
        Me.Label148.TabIndex = 131
        Me.Label148.Text = "000"
        Me.Label148.Visible = False
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Black
        Me.Label149.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label149.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.White
        Me.Label149.Location = New System.Drawing.Point(352, 176)
        Me.Label149.Margin = New System.Windows.Forms.Padding(0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(32, 22)
        Me.Label149.TabIndex = 132
        Me.Label149.Text = "000"
        Me.Label149.Visible = False
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Black
        Me.Label150.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label150.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.White
        Me.Label150.Location = New System.Drawing.Point(384, 176)
        Me.Label150.Margin = New System.Windows.Forms.Padding(0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(32, 22)
        Me.Label150.TabIndex = 133
        Me.Label150.Text = "000"
        Me.Label150.Visible = False
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Black
        Me.Label151.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label151.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.White
        Me.Label151.Location = New System.Drawing.Point(416, 176)
        Me.Label151.Margin = New System.Windows.Forms.Padding(0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(32, 22)
        Me.Label151.TabIndex = 134
        Me.Label151.Text = "000"
        Me.Label151.Visible = False
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Black
        Me.Label152.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label152.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.White
        Me.Label152.Location = New System.Drawing.Point(448, 176)
        Me.Label152.Margin = New System.Windows.Forms.Padding(0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(32, 22)
        Me.Label152.TabIndex = 135
        Me.Label152.Text = "000"
        Me.Label152.Visible = False
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Black
        Me.Label153.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label153.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(0, 198)
        Me.Label153.Margin = New System.Windows.Forms.Padding(0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(32, 22)
        Me.Label153.TabIndex = 136
        Me.Label153.Text = "000"
        Me.Label153.Visible = False
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Black
        Me.Label154.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label154.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.White
        Me.Label154.Location = New System.Drawing.Point(32, 198)
        Me.Label154.Margin = New System.Windows.Forms.Padding(0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(32, 22)
        Me.Label154.TabIndex = 137
        Me.Label154.Text = "000"
        Me.Label154.Visible = False
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Black
        Me.Label155.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label155.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Location = New System.Drawing.Point(64, 198)
        Me.Label155.Margin = New System.Windows.Forms.Padding(0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(32, 22)
        Me.Label155.TabIndex = 138
        Me.Label155.Text = "000"
        Me.Label155.Visible = False
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Black
        Me.Label156.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label156.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.White
        Me.Label156.Location = New System.Drawing.Point(96, 198)
        Me.Label156.Margin = New System.Windows.Forms.Padding(0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(32, 22)
        Me.Label156.TabIndex = 139
        Me.Label156.Text = "000"
        Me.Label156.Visible = False
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Black
        Me.Label157.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label157.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.White
        Me.Label157.Location = New System.Drawing.Point(128, 198)
        Me.Label157.Margin = New System.Windows.Forms.Padding(0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(32, 22)
        Me.Label157.TabIndex = 140
        Me.Label157.Text = "000"
        Me.Label157.Visible = False
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Black
        Me.Label158.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label158.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.White
        Me.Label158.Location = New System.Drawing.Point(160, 198)
        Me.Label158.Margin = New System.Windows.Forms.Padding(0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(32, 22)
        Me.Label158.TabIndex = 141
        Me.Label158.Text = "000"
        Me.Label158.Visible = False
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Black
        Me.Label159.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label159.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.White
        Me.Label159.Location = New System.Drawing.Point(192, 198)
        Me.Label159.Margin = New System.Windows.Forms.Padding(0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(32, 22)
        Me.Label159.TabIndex = 142
        Me.Label159.Text = "000"
        Me.Label159.Visible = False
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Black
        Me.Label160.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label160.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.White
        Me.Label160.Location = New System.Drawing.Point(224, 198)
        Me.Label160.Margin = New System.Windows.Forms.Padding(0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(32, 22)
        Me.Label160.TabIndex = 143
        Me.Label160.Text = "000"
        Me.Label160.Visible = False
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Black
        Me.Label161.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label161.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.White
        Me.Label161.Location = New System.Drawing.Point(256, 198)
        Me.Label161.Margin = New System.Windows.Forms.Padding(0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(32, 22)
        Me.Label161.TabIndex = 144
        Me.Label161.Text = "000"
        Me.Label161.Visible = False
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Black
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label162.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Location = New System.Drawing.Point(288, 198)
        Me.Label162.Margin = New System.Windows.Forms.Padding(0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(32, 22)
        Me.Label162.TabIndex = 145
        Me.Label162.Text = "000"
        Me.Label162.Visible = False
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Black
        Me.Label163.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label163.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.White
        Me.Label163.Location = New System.Drawing.Point(320, 198)
        Me.Label163.Margin = New System.Windows.Forms.Padding(0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(32, 22)
        Me.Label163.TabIndex = 146
        Me.Label163.Text = "000"
        Me.Label163.Visible = False
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.Black
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label164.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.Location = New System.Drawing.Point(352, 198)
        Me.Label164.Margin = New System.Windows.Forms.Padding(0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(32, 22)
        Me.Label164.TabIndex = 147
        Me.Label164.Text = "000"
        Me.Label164.Visible = False
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.Black
        Me.Label165.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label165.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.White
        Me.Label165.Location = New System.Drawing.Point(384, 198)
        Me.Label165.Margin = New System.Windows.Forms.Padding(0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(32, 22)
        Me.Label165.TabIndex = 148
        Me.Label165.Text = "000"
        Me.Label165.Visible = False
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.Black
        Me.Label166.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label166.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.White
        Me.Label166.Location = New System.Drawing.Point(416, 198)
        Me.Label166.Margin = New System.Windows.Forms.Padding(0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(32, 22)
        Me.Label166.TabIndex = 149
        Me.Label166.Text = "000"
        Me.Label166.Visible = False
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Black
        Me.Label167.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label167.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.White
        Me.Label167.Location = New System.Drawing.Point(448, 198)
        Me.Label167.Margin = New System.Windows.Forms.Padding(0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(32, 22)
        Me.Label167.TabIndex = 150
        Me.Label167.Text = "000"
        Me.Label167.Visible = False
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Black
        Me.Label168.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label168.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.White
        Me.Label168.Location = New System.Drawing.Point(0, 220)
        Me.Label168.Margin = New System.Windows.Forms.Padding(0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(32, 22)
        Me.Label168.TabIndex = 151
        Me.Label168.Text = "000"
        Me.Label168.Visible = False
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.Black
        Me.Label169.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label169.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.White
        Me.Label169.Location = New System.Drawing.Point(32, 220)
        Me.Label169.Margin = New System.Windows.Forms.Padding(0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(32, 22)
        Me.Label169.TabIndex = 152
        Me.Label169.Text = "000"
        Me.Label169.Visible = False
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Black
        Me.Label170.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label170.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Location = New System.Drawing.Point(64, 220)
        Me.Label170.Margin = New System.Windows.Forms.Padding(0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(32, 22)
        Me.Label170.TabIndex = 153
        Me.Label170.Text = "000"
        Me.Label170.Visible = False
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Black
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label171.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.White
        Me.Label171.Location = New System.Drawing.Point(96, 220)
        Me.Label171.Margin = New System.Windows.Forms.Padding(0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(32, 22)
        Me.Label171.TabIndex = 154
        Me.Label171.Text = "000"
        Me.Label171.Visible = False
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.Black
        Me.Label172.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label172.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.White
        Me.Label172.Location = New System.Drawing.Point(128, 220)
        Me.Label172.Margin = New System.Windows.Forms.Padding(0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(32, 22)
        Me.Label172.TabIndex = 155
        Me.Label172.Text = "000"
        Me.Label172.Visible = False
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Black
        Me.Label173.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label173.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.White
        Me.Label173.Location = New System.Drawing.Point(160, 220)
        Me.Label173.Margin = New System.Windows.Forms.Padding(0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(32, 22)
        Me.Label173.TabIndex = 156
        Me.Label173.Text = "000"
        Me.Label173.Visible = False
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.Black
        Me.Label174.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label174.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.White
        Me.Label174.Location = New System.Drawing.Point(192, 220)
        Me.Label174.Margin = New System.Windows.Forms.Padding(0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(32, 22)
        Me.Label174.TabIndex = 157
        Me.Label174.Text = "000"
        Me.Label174.Visible = False
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.Black
        Me.Label175.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label175.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.White
        Me.Label175.Location = New System.Drawing.Point(224, 220)
        Me.Label175.Margin = New System.Windows.Forms.Padding(0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(32, 22)
        Me.Label175.TabIndex = 158
        Me.Label175.Text = "000"
        Me.Label175.Visible = False
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.Black
        Me.Label176.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label176.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Location = New System.Drawing.Point(256, 220)
        Me.Label176.Margin = New System.Windows.Forms.Padding(0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(32, 22)
        Me.Label176.TabIndex = 159
        Me.Label176.Text = "000"
        Me.Label176.Visible = False
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Black
        Me.Label177.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label177.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.White
        Me.Label177.Location = New System.Drawing.Point(288, 220)
        Me.Label177.Margin = New System.Windows.Forms.Padding(0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(32, 22)
        Me.Label177.TabIndex = 160
        Me.Label177.Text = "000"
        Me.Label177.Visible = False
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.Black
        Me.Label178.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label178.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.White
        Me.Label178.Location = New System.Drawing.Point(320, 220)
        Me.Label178.Margin = New System.Windows.Forms.Padding(0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(32, 22)
        Me.Label178.TabIndex = 161
        Me.Label178.Text = "000"
        Me.Label178.Visible = False
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Black
        Me.Label179.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label179.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.White
        Me.Label179.Location = New System.Drawing.Point(352, 220)
        Me.Label179.Margin = New System.Windows.Forms.Padding(0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(32, 22)
        Me.Label179.TabIndex = 162
        Me.Label179.Text = "000"
        Me.Label179.Visible = False
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.Color.Black
        Me.Label180.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label180.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.White
        Me.Label180.Location = New System.Drawing.Point(384, 220)
        Me.Label180.Margin = New System.Windows.Forms.Padding(0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(32, 22)
        Me.Label180.TabIndex = 163
        Me.Label180.Text = "000"
        Me.Label180.Visible = False
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.BackColor = System.Drawing.Color.Black
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label181.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.White
        Me.Label181.Location = New System.Drawing.Point(416, 220)
        Me.Label181.Margin = New System.Windows.Forms.Padding(0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(32, 22)
        Me.Label181.TabIndex = 164
        Me.Label181.Text = "000"
        Me.Label181.Visible = False
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.Color.Black
        Me.Label182.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label182.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.White
        Me.Label182.Location = New System.Drawing.Point(448, 220)
        Me.Label182.Margin = New System.Windows.Forms.Padding(0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(32, 22)
        Me.Label182.TabIndex = 165
        Me.Label182.Text = "000"
        Me.Label182.Visible = False
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.Color.Black
        Me.Label183.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label183.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.White
        Me.Label183.Location = New System.Drawing.Point(0, 242)
        Me.Label183.Margin = New System.Windows.Forms.Padding(0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(32, 22)
        Me.Label183.TabIndex = 166
        Me.Label183.Text = "000"
        Me.Label183.Visible = False
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Black
        Me.Label184.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label184.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.White
        Me.Label184.Location = New System.Drawing.Point(32, 242)
        Me.Label184.Margin = New System.Windows.Forms.Padding(0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(32, 22)
        Me.Label184.TabIndex = 167
        Me.Label184.Text = "000"
        Me.Label184.Visible = False
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.Color.Black
        Me.Label185.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label185.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.White
        Me.Label185.Location = New System.Drawing.Point(64, 242)
        Me.Label185.Margin = New System.Windows.Forms.Padding(0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(32, 22)
        Me.Label185.TabIndex = 168
        Me.Label185.Text = "000"
        Me.Label185.Visible = False
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.BackColor = System.Drawing.Color.Black
        Me.Label186.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label186.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.White
        Me.Label186.Location = New System.Drawing.Point(96, 242)
        Me.Label186.Margin = New System.Windows.Forms.Padding(0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(32, 22)
        Me.Label186.TabIndex = 169
        Me.Label186.Text = "000"
        Me.Label186.Visible = False
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.Color.Black
        Me.Label187.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label187.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.Location = New System.Drawing.Point(128, 242)
        Me.Label187.Margin = New System.Windows.Forms.Padding(0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(32, 22)
        Me.Label187.TabIndex = 170
        Me.Label187.Text = "000"
        Me.Label187.Visible = False
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.Color.Black
        Me.Label188.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label188.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.White
        Me.Label188.Location = New System.Drawing.Point(160, 242)
        Me.Label188.Margin = New System.Windows.Forms.Padding(0)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(32, 22)
        Me.Label188.TabIndex = 171
        Me.Label188.Text = "000"
        Me.Label188.Visible = False
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.Color.Black
        Me.Label189.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label189.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.White
        Me.Label189.Location = New System.Drawing.Point(192, 242)
        Me.Label189.Margin = New System.Windows.Forms.Padding(0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(32, 22)
        Me.Label189.TabIndex = 172
        Me.Label189.Text = "000"
        Me.Label189.Visible = False
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.BackColor = System.Drawing.Color.Black
        Me.Label190.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label190.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.White
        Me.Label190.Location = New System.Drawing.Point(224, 242)
        Me.Label190.Margin = New System.Windows.Forms.Padding(0)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(32, 22)
        Me.Label190.TabIndex = 173
        Me.Label190.Text = "000"
        Me.Label190.Visible = False
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.Color.Black
        Me.Label191.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label191.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.White
        Me.Label191.Location = New System.Drawing.Point(256, 242)
        Me.Label191.Margin = New System.Windows.Forms.Padding(0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(32, 22)
        Me.Label191.TabIndex = 174
        Me.Label191.Text = "000"
        Me.Label191.Visible = False
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.BackColor = System.Drawing.Color.Black
        Me.Label192.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label192.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.White
        Me.Label192.Location = New System.Drawing.Point(288, 242)
        Me.Label192.Margin = New System.Windows.Forms.Padding(0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(32, 22)
        Me.Label192.TabIndex = 175
        Me.Label192.Text = "000"
        Me.Label192.Visible = False
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.BackColor = System.Drawing.Color.Black
        Me.Label193.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label193.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.White
        Me.Label193.Location = New System.Drawing.Point(320, 242)
        Me.Label193.Margin = New System.Windows.Forms.Padding(0)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(32, 22)
        Me.Label193.TabIndex = 176
        Me.Label193.Text = "000"
        Me.Label193.Visible = False
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.BackColor = System.Drawing.Color.Black
        Me.Label194.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label194.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.White
        Me.Label194.Location = New System.Drawing.Point(352, 242)
        Me.Label194.Margin = New System.Windows.Forms.Padding(0)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(32, 22)
        Me.Label194.TabIndex = 177
        Me.Label194.Text = "000"
        Me.Label194.Visible = False
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.Color.Black
        Me.Label195.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label195.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.White
        Me.Label195.Location = New System.Drawing.Point(384, 242)
        Me.Label195.Margin = New System.Windows.Forms.Padding(0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(32, 22)
        Me.Label195.TabIndex = 178
        Me.Label195.Text = "000"
        Me.Label195.Visible = False
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.BackColor = System.Drawing.Color.Black
        Me.Label196.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label196.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.White
        Me.Label196.Location = New System.Drawing.Point(416, 242)
        Me.Label196.Margin = New System.Windows.Forms.Padding(0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(32, 22)
        Me.Label196.TabIndex = 179
        Me.Label196.Text = "000"
        Me.Label196.Visible = False
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.BackColor = System.Drawing.Color.Black
        Me.Label197.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label197.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.White
        Me.Label197.Location = New System.Drawing.Point(448, 242)
        Me.Label197.Margin = New System.Windows.Forms.Padding(0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(32, 22)
        Me.Label197.TabIndex = 180
        Me.Label197.Text = "000"
        Me.Label197.Visible = False
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.Color.Black
        Me.Label198.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label198.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.White
        Me.Label198.Location = New System.Drawing.Point(0, 264)
        Me.Label198.Margin = New System.Windows.Forms.Padding(0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(32, 22)
        Me.Label198.TabIndex = 181
        Me.Label198.Text = "000"
        Me.Label198.Visible = False
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.BackColor = System.Drawing.Color.Black
        Me.Label199.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label199.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.White
        Me.Label199.Location = New System.Drawing.Point(32, 264)
        Me.Label199.Margin = New System.Windows.Forms.Padding(0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(32, 22)
        Me.Label199.TabIndex = 182
        Me.Label199.Text = "000"
        Me.Label199.Visible = False
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.BackColor = System.Drawing.Color.Black
        Me.Label200.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label200.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.White
        Me.Label200.Location = New System.Drawing.Point(64, 264)
        Me.Label200.Margin = New System.Windows.Forms.Padding(0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(32, 22)
        Me.Label200.TabIndex = 183
        Me.Label200.Text = "000"
        Me.Label200.Visible = False
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.Color.Black
        Me.Label201.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label201.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.White
        Me.Label201.Location = New System.Drawing.Point(96, 264)
        Me.Label201.Margin = New System.Windows.Forms.Padding(0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(32, 22)
        Me.Label201.TabIndex = 184
        Me.Label201.Text = "000"
        Me.Label201.Visible = False
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.Color.Black
        Me.Label202.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label202.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.White
        Me.Label202.Location = New System.Drawing.Point(128, 264)
        Me.Label202.Margin = New System.Windows.Forms.Padding(0)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(32, 22)
        Me.Label202.TabIndex = 185
        Me.Label202.Text = "000"
        Me.Label202.Visible = False
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.BackColor = System.Drawing.Color.Black
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label203.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.White
        Me.Label203.Location = New System.Drawing.Point(160, 264)
        Me.Label203.Margin = New System.Windows.Forms.Padding(0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(32, 22)
        Me.Label203.TabIndex = 186
        Me.Label203.Text = "000"
        Me.Label203.Visible = False
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.Color.Black
        Me.Label204.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label204.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.White
        Me.Label204.Location = New System.Drawing.Point(192, 264)
        Me.Label204.Margin = New System.Windows.Forms.Padding(0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(32, 22)
        Me.Label204.TabIndex = 187
        Me.Label204.Text = "000"
        Me.Label204.Visible = False
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.BackColor = System.Drawing.Color.Black
        Me.Label205.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label205.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.White
        Me.Label205.Location = New System.Drawing.Point(224, 264)
        Me.Label205.Margin = New System.Windows.Forms.Padding(0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(32, 22)
        Me.Label205.TabIndex = 188
        Me.Label205.Text = "000"
        Me.Label205.Visible = False
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.BackColor = System.Drawing.Color.Black
        Me.Label206.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label206.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.White
        Me.Label206.Location = New System.Drawing.Point(256, 264)
        Me.Label206.Margin = New System.Windows.Forms.Padding(0)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(32, 22)
        Me.Label206.TabIndex = 189
        Me.Label206.Text = "000"
        Me.Label206.Visible = False
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.BackColor = System.Drawing.Color.Black
        Me.Label207.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label207.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.White
        Me.Label207.Location = New System.Drawing.Point(288, 264)
        Me.Label207.Margin = New System.Windows.Forms.Padding(0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(32, 22)
        Me.Label207.TabIndex = 190
        Me.Label207.Text = "000"
        Me.Label207.Visible = False
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.BackColor = System.Drawing.Color.Black
        Me.Label208.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label208.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.White
        Me.Label208.Location = New System.Drawing.Point(320, 264)
        Me.Label208.Margin = New System.Windows.Forms.Padding(0)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(32, 22)
        Me.Label208.TabIndex = 191
        Me.Label208.Text = "000"
        Me.Label208.Visible = False
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.BackColor = System.Drawing.Color.Black
        Me.Label209.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label209.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.White
        Me.Label209.Location = New System.Drawing.Point(352, 264)
        Me.Label209.Margin = New System.Windows.Forms.Padding(0)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(32, 22)
        Me.Label209.TabIndex = 192
        Me.Label209.Text = "000"
        Me.Label209.Visible = False
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.BackColor = System.Drawing.Color.Black
        Me.Label210.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label210.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.White
        Me.Label210.Location = New System.Drawing.Point(384, 264)
        Me.Label210.Margin = New System.Windows.Forms.Padding(0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(32, 22)
        Me.Label210.TabIndex = 193
        Me.Label210.Text = "000"
        Me.Label210.Visible = False
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.BackColor = System.Drawing.Color.Black
        Me.Label211.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label211.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.White
        Me.Label211.Location = New System.Drawing.Point(416, 264)
        Me.Label211.Margin = New System.Windows.Forms.Padding(0)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(32, 22)
        Me.Label211.TabIndex = 194
        Me.Label211.Text = "000"
        Me.Label211.Visible = False
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.Color.Black
        Me.Label212.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label212.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.White
        Me.Label212.Location = New System.Drawing.Point(448, 264)
        Me.Label212.Margin = New System.Windows.Forms.Padding(0)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(32, 22)
        Me.Label212.TabIndex = 195
        Me.Label212.Text = "000"
        Me.Label212.Visible = False
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.BackColor = System.Drawing.Color.Black
        Me.Label213.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label213.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.White
        Me.Label213.Location = New System.Drawing.Point(0, 286)
        Me.Label213.Margin = New System.Windows.Forms.Padding(0)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(32, 22)
        Me.Label213.TabIndex = 196
        Me.Label213.Text = "000"
        Me.Label213.Visible = False
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.BackColor = System.Drawing.Color.Black
        Me.Label214.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label214.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.ForeColor = System.Drawing.Color.White
        Me.Label214.Location = New System.Drawing.Point(32, 286)
        Me.Label214.Margin = New System.Windows.Forms.Padding(0)
        Me.Label214.Name = "Label214"

    End Sub
End Class
