Partial Public Class main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.Label149)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label150)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label151)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label152)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label153)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label154)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label155)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label156)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label157)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label158)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label159)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label160)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label161)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label162)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label163)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label164)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label165)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label166)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label167)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label168)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label169)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label170)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label171)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label172)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label173)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label174)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label175)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label176)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label177)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label178)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label179)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label180)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label181)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label182)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label183)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label184)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label185)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label186)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label187)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label188)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label189)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label190)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label191)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label192)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label193)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label194)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label195)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label196)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label197)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label198)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label199)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label200)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label201)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label202)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label203)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label204)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label205)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label206)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label207)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label208)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label209)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label210)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label211)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label212)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label213)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label214)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label215)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label216)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label217)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label219)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label220)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label221)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label222)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label223)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label224)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label225)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label226)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label227)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label228)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label229)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label230)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label231)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label232)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label233)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label234)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label235)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label236)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label237)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label238)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label239)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label240)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label241)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label242)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label243)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label244)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label245)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label246)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label247)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label248)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label249)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label250)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label251)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label252)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label253)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label254)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label255)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label256)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label257)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label258)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label259)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label260)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label261)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label262)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label263)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label264)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label265)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label266)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label267)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label268)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label269)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label270)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label271)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label272)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label273)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label274)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label275)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label276)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label277)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label278)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label279)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label280)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label281)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label282)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label283)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label284)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label285)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label286)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label287)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label288)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label289)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label290)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label291)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label292)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label293)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label294)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label295)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label296)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label297)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label298)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label299)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label300)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label301)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label302)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label303)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label304)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label305)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label306)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label307)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label308)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label309)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label310)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label311)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label312)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label313)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label314)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label315)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label316)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label317)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label318)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label319)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label320)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label321)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label322)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label323)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label324)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label325)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label326)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label327)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label328)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label329)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label330)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label331)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label332)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label333)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label334)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label335)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label336)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label337)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label338)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label339)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label340)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label341)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label342)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label343)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label344)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label345)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label346)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label347)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label348)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label349)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label350)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label351)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label352)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label353)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label354)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label355)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label356)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label357)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label358)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label359)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label360)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label361)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label362)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label363)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label364)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label365)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label366)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label367)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label368)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label369)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label370)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label371)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label372)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label373)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label374)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label375)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label376)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label377)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label378)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label379)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label380)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label381)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label382)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label383)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label384)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label385)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label386)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label387)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label388)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label389)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label390)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label391)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label392)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label393)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(3, 363)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(488, 204)
        Me.FlowLayoutPanel2.TabIndex = 20
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Black
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 22)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "000"
        Me.Label18.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Black
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(32, 0)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 22)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "000"
        Me.Label19.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Black
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(64, 0)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 22)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "000"
        Me.Label20.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Black
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(96, 0)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 22)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "000"
        Me.Label21.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Black
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(128, 0)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 22)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "000"
        Me.Label22.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Black
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(160, 0)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 22)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "000"
        Me.Label23.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Black
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(192, 0)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(32, 22)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "000"
        Me.Label24.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Black
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(224, 0)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(32, 22)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "000"
        Me.Label25.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Black
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(256, 0)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(32, 22)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "000"
        Me.Label26.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Black
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(288, 0)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(32, 22)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "000"
        Me.Label27.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Black
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(320, 0)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(32, 22)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "000"
        Me.Label28.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Black
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(352, 0)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 22)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "000"
        Me.Label29.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Black
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(384, 0)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(32, 22)
        Me.Label30.TabIndex = 13
        Me.Label30.Text = "000"
        Me.Label30.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Black
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(416, 0)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(32, 22)
        Me.Label31.TabIndex = 14
        Me.Label31.Text = "000"
        Me.Label31.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Black
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(448, 0)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(32, 22)
        Me.Label32.TabIndex = 15
        Me.Label32.Text = "000"
        Me.Label32.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Black
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(0, 22)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 22)
        Me.Label33.TabIndex = 16
        Me.Label33.Text = "000"
        Me.Label33.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Black
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(32, 22)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(32, 22)
        Me.Label34.TabIndex = 17
        Me.Label34.Text = "000"
        Me.Label34.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Black
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(64, 22)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(32, 22)
        Me.Label35.TabIndex = 18
        Me.Label35.Text = "000"
        Me.Label35.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Black
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label36.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(96, 22)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(32, 22)
        Me.Label36.TabIndex = 19
        Me.Label36.Text = "000"
        Me.Label36.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Black
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label37.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(128, 22)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(32, 22)
        Me.Label37.TabIndex = 20
        Me.Label37.Text = "000"
        Me.Label37.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Black
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label38.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(160, 22)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(32, 22)
        Me.Label38.TabIndex = 21
        Me.Label38.Text = "000"
        Me.Label38.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Black
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label39.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(192, 22)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(32, 22)
        Me.Label39.TabIndex = 22
        Me.Label39.Text = "000"
        Me.Label39.Visible = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Black
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label40.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(224, 22)
        Me.Label40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 22)
        Me.Label40.TabIndex = 23
        Me.Label40.Text = "000"
        Me.Label40.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Black
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(256, 22)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(32, 22)
        Me.Label41.TabIndex = 24
        Me.Label41.Text = "000"
        Me.Label41.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Black
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label42.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(288, 22)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(32, 22)
        Me.Label42.TabIndex = 25
        Me.Label42.Text = "000"
        Me.Label42.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Black
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(320, 22)
        Me.Label43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(32, 22)
        Me.Label43.TabIndex = 26
        Me.Label43.Text = "000"
        Me.Label43.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Black
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(352, 22)
        Me.Label44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(32, 22)
        Me.Label44.TabIndex = 27
        Me.Label44.Text = "000"
        Me.Label44.Visible = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Black
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(384, 22)
        Me.Label45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(32, 22)
        Me.Label45.TabIndex = 28
        Me.Label45.Text = "000"
        Me.Label45.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Black
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label46.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(416, 22)
        Me.Label46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(32, 22)
        Me.Label46.TabIndex = 29
        Me.Label46.Text = "000"
        Me.Label46.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Black
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label47.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(448, 22)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(32, 22)
        Me.Label47.TabIndex = 30
        Me.Label47.Text = "000"
        Me.Label47.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Black
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label48.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(0, 44)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(32, 22)
        Me.Label48.TabIndex = 31
        Me.Label48.Text = "000"
        Me.Label48.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Black
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label49.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(32, 44)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(32, 22)
        Me.Label49.TabIndex = 32
        Me.Label49.Text = "000"
        Me.Label49.Visible = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Black
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label50.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(64, 44)
        Me.Label50.Margin = New System.Windows.Forms.Padding(0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(32, 22)
        Me.Label50.TabIndex = 33
        Me.Label50.Text = "000"
        Me.Label50.Visible = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Black
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label51.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(96, 44)
        Me.Label51.Margin = New System.Windows.Forms.Padding(0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(32, 22)
        Me.Label51.TabIndex = 34
        Me.Label51.Text = "000"
        Me.Label51.Visible = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Black
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(128, 44)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(32, 22)
        Me.Label52.TabIndex = 35
        Me.Label52.Text = "000"
        Me.Label52.Visible = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Black
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(160, 44)
        Me.Label53.Margin = New System.Windows.Forms.Padding(0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(32, 22)
        Me.Label53.TabIndex = 36
        Me.Label53.Text = "000"
        Me.Label53.Visible = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Black
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(192, 44)
        Me.Label54.Margin = New System.Windows.Forms.Padding(0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(32, 22)
        Me.Label54.TabIndex = 37
        Me.Label54.Text = "000"
        Me.Label54.Visible = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Black
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(224, 44)
        Me.Label55.Margin = New System.Windows.Forms.Padding(0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(32, 22)
        Me.Label55.TabIndex = 38
        Me.Label55.Text = "000"
        Me.Label55.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Black
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label56.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(256, 44)
        Me.Label56.Margin = New System.Windows.Forms.Padding(0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(32, 22)
        Me.Label56.TabIndex = 39
        Me.Label56.Text = "000"
        Me.Label56.Visible = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Black
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label57.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(288, 44)
        Me.Label57.Margin = New System.Windows.Forms.Padding(0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(32, 22)
        Me.Label57.TabIndex = 40
        Me.Label57.Text = "000"
        Me.Label57.Visible = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Black
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label58.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(320, 44)
        Me.Label58.Margin = New System.Windows.Forms.Padding(0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(32, 22)
        Me.Label58.TabIndex = 41
        Me.Label58.Text = "000"
        Me.Label58.Visible = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Black
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label59.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(352, 44)
        Me.Label59.Margin = New System.Windows.Forms.Padding(0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(32, 22)
        Me.Label59.TabIndex = 42
        Me.Label59.Text = "000"
        Me.Label59.Visible = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Black
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label60.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(384, 44)
        Me.Label60.Margin = New System.Windows.Forms.Padding(0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(32, 22)
        Me.Label60.TabIndex = 43
        Me.Label60.Text = "000"
        Me.Label60.Visible = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Black
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label61.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(416, 44)
        Me.Label61.Margin = New System.Windows.Forms.Padding(0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(32, 22)
        Me.Label61.TabIndex = 44
        Me.Label61.Text = "000"
        Me.Label61.Visible = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Black
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label62.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(448, 44)
        Me.Label62.Margin = New System.Windows.Forms.Padding(0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(32, 22)
        Me.Label62.TabIndex = 45
        Me.Label62.Text = "000"
        Me.Label62.Visible = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Black
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label63.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(0, 66)
        Me.Label63.Margin = New System.Windows.Forms.Padding(0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(32, 22)
        Me.Label63.TabIndex = 46
        Me.Label63.Text = "000"
        Me.Label63.Visible = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Black
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label64.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(32, 66)
        Me.Label64.Margin = New System.Windows.Forms.Padding(0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(32, 22)
        Me.Label64.TabIndex = 47
        Me.Label64.Text = "000"
        Me.Label64.Visible = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Black
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label65.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(64, 66)
        Me.Label65.Margin = New System.Windows.Forms.Padding(0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(32, 22)
        Me.Label65.TabIndex = 48
        Me.Label65.Text = "000"
        Me.Label65.Visible = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Black
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label66.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(96, 66)
        Me.Label66.Margin = New System.Windows.Forms.Padding(0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(32, 22)
        Me.Label66.TabIndex = 49
        Me.Label66.Text = "000"
        Me.Label66.Visible = False
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Black
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label67.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(128, 66)
        Me.Label67.Margin = New System.Windows.Forms.Padding(0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(32, 22)
        Me.Label67.TabIndex = 50
        Me.Label67.Text = "000"
        Me.Label67.Visible = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Black
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label68.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(160, 66)
        Me.Label68.Margin = New System.Windows.Forms.Padding(0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(32, 22)
        Me.Label68.TabIndex = 51
        Me.Label68.Text = "000"
        Me.Label68.Visible = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Black
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub

End Class
