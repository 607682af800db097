Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Label282
        '
        Me.Label282.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.ForeColor = System.Drawing.Color.White
        Me.Label282.Location = New System.Drawing.Point(256, 374)
        Me.Label282.Margin = New System.Windows.Forms.Padding(0)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(32, 22)
        Me.Label282.TabIndex = 264
        Me.Label282.Text = "000"
        Me.Label282.Visible = False
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.BackColor = System.Drawing.Color.Black
        Me.Label283.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label283.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.ForeColor = System.Drawing.Color.White
        Me.Label283.Location = New System.Drawing.Point(288, 374)
        Me.Label283.Margin = New System.Windows.Forms.Padding(0)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(32, 22)
        Me.Label283.TabIndex = 265
        Me.Label283.Text = "000"
        Me.Label283.Visible = False
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.BackColor = System.Drawing.Color.Black
        Me.Label284.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label284.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.ForeColor = System.Drawing.Color.White
        Me.Label284.Location = New System.Drawing.Point(320, 374)
        Me.Label284.Margin = New System.Windows.Forms.Padding(0)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(32, 22)
        Me.Label284.TabIndex = 266
        Me.Label284.Text = "000"
        Me.Label284.Visible = False
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.BackColor = System.Drawing.Color.Black
        Me.Label285.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label285.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.White
        Me.Label285.Location = New System.Drawing.Point(352, 374)
        Me.Label285.Margin = New System.Windows.Forms.Padding(0)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(32, 22)
        Me.Label285.TabIndex = 267
        Me.Label285.Text = "000"
        Me.Label285.Visible = False
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.BackColor = System.Drawing.Color.Black
        Me.Label286.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label286.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.ForeColor = System.Drawing.Color.White
        Me.Label286.Location = New System.Drawing.Point(384, 374)
        Me.Label286.Margin = New System.Windows.Forms.Padding(0)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(32, 22)
        Me.Label286.TabIndex = 268
        Me.Label286.Text = "000"
        Me.Label286.Visible = False
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.BackColor = System.Drawing.Color.Black
        Me.Label287.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label287.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.ForeColor = System.Drawing.Color.White
        Me.Label287.Location = New System.Drawing.Point(416, 374)
        Me.Label287.Margin = New System.Windows.Forms.Padding(0)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(32, 22)
        Me.Label287.TabIndex = 269
        Me.Label287.Text = "000"
        Me.Label287.Visible = False
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.BackColor = System.Drawing.Color.Black
        Me.Label288.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label288.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.ForeColor = System.Drawing.Color.White
        Me.Label288.Location = New System.Drawing.Point(448, 374)
        Me.Label288.Margin = New System.Windows.Forms.Padding(0)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(32, 22)
        Me.Label288.TabIndex = 270
        Me.Label288.Text = "000"
        Me.Label288.Visible = False
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.BackColor = System.Drawing.Color.Black
        Me.Label289.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label289.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.ForeColor = System.Drawing.Color.White
        Me.Label289.Location = New System.Drawing.Point(0, 396)
        Me.Label289.Margin = New System.Windows.Forms.Padding(0)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(32, 22)
        Me.Label289.TabIndex = 271
        Me.Label289.Text = "000"
        Me.Label289.Visible = False
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.BackColor = System.Drawing.Color.Black
        Me.Label290.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label290.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.ForeColor = System.Drawing.Color.White
        Me.Label290.Location = New System.Drawing.Point(32, 396)
        Me.Label290.Margin = New System.Windows.Forms.Padding(0)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(32, 22)
        Me.Label290.TabIndex = 272
        Me.Label290.Text = "000"
        Me.Label290.Visible = False
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.BackColor = System.Drawing.Color.Black
        Me.Label291.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label291.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.ForeColor = System.Drawing.Color.White
        Me.Label291.Location = New System.Drawing.Point(64, 396)
        Me.Label291.Margin = New System.Windows.Forms.Padding(0)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(32, 22)
        Me.Label291.TabIndex = 273
        Me.Label291.Text = "000"
        Me.Label291.Visible = False
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.BackColor = System.Drawing.Color.Black
        Me.Label292.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label292.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.ForeColor = System.Drawing.Color.White
        Me.Label292.Location = New System.Drawing.Point(96, 396)
        Me.Label292.Margin = New System.Windows.Forms.Padding(0)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(32, 22)
        Me.Label292.TabIndex = 274
        Me.Label292.Text = "000"
        Me.Label292.Visible = False
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.BackColor = System.Drawing.Color.Black
        Me.Label293.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label293.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.ForeColor = System.Drawing.Color.White
        Me.Label293.Location = New System.Drawing.Point(128, 396)
        Me.Label293.Margin = New System.Windows.Forms.Padding(0)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(32, 22)
        Me.Label293.TabIndex = 275
        Me.Label293.Text = "000"
        Me.Label293.Visible = False
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.BackColor = System.Drawing.Color.Black
        Me.Label294.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label294.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.ForeColor = System.Drawing.Color.White
        Me.Label294.Location = New System.Drawing.Point(160, 396)
        Me.Label294.Margin = New System.Windows.Forms.Padding(0)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(32, 22)
        Me.Label294.TabIndex = 276
        Me.Label294.Text = "000"
        Me.Label294.Visible = False
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.BackColor = System.Drawing.Color.Black
        Me.Label295.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label295.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.ForeColor = System.Drawing.Color.White
        Me.Label295.Location = New System.Drawing.Point(192, 396)
        Me.Label295.Margin = New System.Windows.Forms.Padding(0)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(32, 22)
        Me.Label295.TabIndex = 277
        Me.Label295.Text = "000"
        Me.Label295.Visible = False
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.BackColor = System.Drawing.Color.Black
        Me.Label296.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label296.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.ForeColor = System.Drawing.Color.White
        Me.Label296.Location = New System.Drawing.Point(224, 396)
        Me.Label296.Margin = New System.Windows.Forms.Padding(0)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(32, 22)
        Me.Label296.TabIndex = 278
        Me.Label296.Text = "000"
        Me.Label296.Visible = False
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.BackColor = System.Drawing.Color.Black
        Me.Label297.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label297.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.ForeColor = System.Drawing.Color.White
        Me.Label297.Location = New System.Drawing.Point(256, 396)
        Me.Label297.Margin = New System.Windows.Forms.Padding(0)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(32, 22)
        Me.Label297.TabIndex = 279
        Me.Label297.Text = "000"
        Me.Label297.Visible = False
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.BackColor = System.Drawing.Color.Black
        Me.Label298.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label298.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.ForeColor = System.Drawing.Color.White
        Me.Label298.Location = New System.Drawing.Point(288, 396)
        Me.Label298.Margin = New System.Windows.Forms.Padding(0)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(32, 22)
        Me.Label298.TabIndex = 280
        Me.Label298.Text = "000"
        Me.Label298.Visible = False
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.BackColor = System.Drawing.Color.Black
        Me.Label299.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label299.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.ForeColor = System.Drawing.Color.White
        Me.Label299.Location = New System.Drawing.Point(320, 396)
        Me.Label299.Margin = New System.Windows.Forms.Padding(0)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(32, 22)
        Me.Label299.TabIndex = 281
        Me.Label299.Text = "000"
        Me.Label299.Visible = False
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.BackColor = System.Drawing.Color.Black
        Me.Label300.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label300.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.ForeColor = System.Drawing.Color.White
        Me.Label300.Location = New System.Drawing.Point(352, 396)
        Me.Label300.Margin = New System.Windows.Forms.Padding(0)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(32, 22)
        Me.Label300.TabIndex = 282
        Me.Label300.Text = "000"
        Me.Label300.Visible = False
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.BackColor = System.Drawing.Color.Black
        Me.Label301.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label301.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.ForeColor = System.Drawing.Color.White
        Me.Label301.Location = New System.Drawing.Point(384, 396)
        Me.Label301.Margin = New System.Windows.Forms.Padding(0)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(32, 22)
        Me.Label301.TabIndex = 283
        Me.Label301.Text = "000"
        Me.Label301.Visible = False
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.BackColor = System.Drawing.Color.Black
        Me.Label302.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label302.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.ForeColor = System.Drawing.Color.White
        Me.Label302.Location = New System.Drawing.Point(416, 396)
        Me.Label302.Margin = New System.Windows.Forms.Padding(0)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(32, 22)
        Me.Label302.TabIndex = 284
        Me.Label302.Text = "000"
        Me.Label302.Visible = False
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.BackColor = System.Drawing.Color.Black
        Me.Label303.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label303.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.ForeColor = System.Drawing.Color.White
        Me.Label303.Location = New System.Drawing.Point(448, 396)
        Me.Label303.Margin = New System.Windows.Forms.Padding(0)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(32, 22)
        Me.Label303.TabIndex = 285
        Me.Label303.Text = "000"
        Me.Label303.Visible = False
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.BackColor = System.Drawing.Color.Black
        Me.Label304.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label304.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.ForeColor = System.Drawing.Color.White
        Me.Label304.Location = New System.Drawing.Point(0, 418)
        Me.Label304.Margin = New System.Windows.Forms.Padding(0)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(32, 22)
        Me.Label304.TabIndex = 286
        Me.Label304.Text = "000"
        Me.Label304.Visible = False
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.BackColor = System.Drawing.Color.Black
        Me.Label305.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label305.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.ForeColor = System.Drawing.Color.White
        Me.Label305.Location = New System.Drawing.Point(32, 418)
        Me.Label305.Margin = New System.Windows.Forms.Padding(0)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(32, 22)
        Me.Label305.TabIndex = 287
        Me.Label305.Text = "000"
        Me.Label305.Visible = False
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.BackColor = System.Drawing.Color.Black
        Me.Label306.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label306.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.White
        Me.Label306.Location = New System.Drawing.Point(64, 418)
        Me.Label306.Margin = New System.Windows.Forms.Padding(0)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(32, 22)
        Me.Label306.TabIndex = 288
        Me.Label306.Text = "000"
        Me.Label306.Visible = False
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.BackColor = System.Drawing.Color.Black
        Me.Label307.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label307.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.ForeColor = System.Drawing.Color.White
        Me.Label307.Location = New System.Drawing.Point(96, 418)
        Me.Label307.Margin = New System.Windows.Forms.Padding(0)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(32, 22)
        Me.Label307.TabIndex = 289
        Me.Label307.Text = "000"
        Me.Label307.Visible = False
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.BackColor = System.Drawing.Color.Black
        Me.Label308.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label308.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.ForeColor = System.Drawing.Color.White
        Me.Label308.Location = New System.Drawing.Point(128, 418)
        Me.Label308.Margin = New System.Windows.Forms.Padding(0)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(32, 22)
        Me.Label308.TabIndex = 290
        Me.Label308.Text = "000"
        Me.Label308.Visible = False
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.BackColor = System.Drawing.Color.Black
        Me.Label309.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label309.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.ForeColor = System.Drawing.Color.White
        Me.Label309.Location = New System.Drawing.Point(160, 418)
        Me.Label309.Margin = New System.Windows.Forms.Padding(0)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(32, 22)
        Me.Label309.TabIndex = 291
        Me.Label309.Text = "000"
        Me.Label309.Visible = False
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.BackColor = System.Drawing.Color.Black
        Me.Label310.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label310.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.ForeColor = System.Drawing.Color.White
        Me.Label310.Location = New System.Drawing.Point(192, 418)
        Me.Label310.Margin = New System.Windows.Forms.Padding(0)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(32, 22)
        Me.Label310.TabIndex = 292
        Me.Label310.Text = "000"
        Me.Label310.Visible = False
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.BackColor = System.Drawing.Color.Black
        Me.Label311.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label311.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.ForeColor = System.Drawing.Color.White
        Me.Label311.Location = New System.Drawing.Point(224, 418)
        Me.Label311.Margin = New System.Windows.Forms.Padding(0)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(32, 22)
        Me.Label311.TabIndex = 293
        Me.Label311.Text = "000"
        Me.Label311.Visible = False
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.BackColor = System.Drawing.Color.Black
        Me.Label312.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label312.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.ForeColor = System.Drawing.Color.White
        Me.Label312.Location = New System.Drawing.Point(256, 418)
        Me.Label312.Margin = New System.Windows.Forms.Padding(0)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(32, 22)
        Me.Label312.TabIndex = 294
        Me.Label312.Text = "000"
        Me.Label312.Visible = False
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.BackColor = System.Drawing.Color.Black
        Me.Label313.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label313.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.ForeColor = System.Drawing.Color.White
        Me.Label313.Location = New System.Drawing.Point(288, 418)
        Me.Label313.Margin = New System.Windows.Forms.Padding(0)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(32, 22)
        Me.Label313.TabIndex = 295
        Me.Label313.Text = "000"
        Me.Label313.Visible = False
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.BackColor = System.Drawing.Color.Black
        Me.Label314.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label314.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.ForeColor = System.Drawing.Color.White
        Me.Label314.Location = New System.Drawing.Point(320, 418)
        Me.Label314.Margin = New System.Windows.Forms.Padding(0)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(32, 22)
        Me.Label314.TabIndex = 296
        Me.Label314.Text = "000"
        Me.Label314.Visible = False
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.BackColor = System.Drawing.Color.Black
        Me.Label315.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label315.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.ForeColor = System.Drawing.Color.White
        Me.Label315.Location = New System.Drawing.Point(352, 418)
        Me.Label315.Margin = New System.Windows.Forms.Padding(0)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(32, 22)
        Me.Label315.TabIndex = 297
        Me.Label315.Text = "000"
        Me.Label315.Visible = False
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.BackColor = System.Drawing.Color.Black
        Me.Label316.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label316.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.ForeColor = System.Drawing.Color.White
        Me.Label316.Location = New System.Drawing.Point(384, 418)
        Me.Label316.Margin = New System.Windows.Forms.Padding(0)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(32, 22)
        Me.Label316.TabIndex = 298
        Me.Label316.Text = "000"
        Me.Label316.Visible = False
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.BackColor = System.Drawing.Color.Black
        Me.Label317.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label317.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.ForeColor = System.Drawing.Color.White
        Me.Label317.Location = New System.Drawing.Point(416, 418)
        Me.Label317.Margin = New System.Windows.Forms.Padding(0)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(32, 22)
        Me.Label317.TabIndex = 299
        Me.Label317.Text = "000"
        Me.Label317.Visible = False
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.BackColor = System.Drawing.Color.Black
        Me.Label318.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label318.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.ForeColor = System.Drawing.Color.White
        Me.Label318.Location = New System.Drawing.Point(448, 418)
        Me.Label318.Margin = New System.Windows.Forms.Padding(0)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(32, 22)
        Me.Label318.TabIndex = 300
        Me.Label318.Text = "000"
        Me.Label318.Visible = False
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.BackColor = System.Drawing.Color.Black
        Me.Label319.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label319.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.ForeColor = System.Drawing.Color.White
        Me.Label319.Location = New System.Drawing.Point(0, 440)
        Me.Label319.Margin = New System.Windows.Forms.Padding(0)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(32, 22)
        Me.Label319.TabIndex = 301
        Me.Label319.Text = "000"
        Me.Label319.Visible = False
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.BackColor = System.Drawing.Color.Black
        Me.Label320.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label320.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.ForeColor = System.Drawing.Color.White
        Me.Label320.Location = New System.Drawing.Point(32, 440)
        Me.Label320.Margin = New System.Windows.Forms.Padding(0)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(32, 22)
        Me.Label320.TabIndex = 302
        Me.Label320.Text = "000"
        Me.Label320.Visible = False
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.BackColor = System.Drawing.Color.Black
        Me.Label321.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label321.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.ForeColor = System.Drawing.Color.White
        Me.Label321.Location = New System.Drawing.Point(64, 440)
        Me.Label321.Margin = New System.Windows.Forms.Padding(0)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(32, 22)
        Me.Label321.TabIndex = 303
        Me.Label321.Text = "000"
        Me.Label321.Visible = False
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.BackColor = System.Drawing.Color.Black
        Me.Label322.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label322.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.ForeColor = System.Drawing.Color.White
        Me.Label322.Location = New System.Drawing.Point(96, 440)
        Me.Label322.Margin = New System.Windows.Forms.Padding(0)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(32, 22)
        Me.Label322.TabIndex = 304
        Me.Label322.Text = "000"
        Me.Label322.Visible = False
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.BackColor = System.Drawing.Color.Black
        Me.Label323.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label323.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.ForeColor = System.Drawing.Color.White
        Me.Label323.Location = New System.Drawing.Point(128, 440)
        Me.Label323.Margin = New System.Windows.Forms.Padding(0)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(32, 22)
        Me.Label323.TabIndex = 305
        Me.Label323.Text = "000"
        Me.Label323.Visible = False
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.BackColor = System.Drawing.Color.Black
        Me.Label324.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label324.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.ForeColor = System.Drawing.Color.White
        Me.Label324.Location = New System.Drawing.Point(160, 440)
        Me.Label324.Margin = New System.Windows.Forms.Padding(0)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(32, 22)
        Me.Label324.TabIndex = 306
        Me.Label324.Text = "000"
        Me.Label324.Visible = False
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.BackColor = System.Drawing.Color.Black
        Me.Label325.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label325.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.ForeColor = System.Drawing.Color.White
        Me.Label325.Location = New System.Drawing.Point(192, 440)
        Me.Label325.Margin = New System.Windows.Forms.Padding(0)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(32, 22)
        Me.Label325.TabIndex = 307
        Me.Label325.Text = "000"
        Me.Label325.Visible = False
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.BackColor = System.Drawing.Color.Black
        Me.Label326.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label326.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.ForeColor = System.Drawing.Color.White
        Me.Label326.Location = New System.Drawing.Point(224, 440)
        Me.Label326.Margin = New System.Windows.Forms.Padding(0)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(32, 22)
        Me.Label326.TabIndex = 308
        Me.Label326.Text = "000"
        Me.Label326.Visible = False
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.BackColor = System.Drawing.Color.Black
        Me.Label327.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label327.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.ForeColor = System.Drawing.Color.White
        Me.Label327.Location = New System.Drawing.Point(256, 440)
        Me.Label327.Margin = New System.Windows.Forms.Padding(0)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(32, 22)
        Me.Label327.TabIndex = 309
        Me.Label327.Text = "000"
        Me.Label327.Visible = False
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.BackColor = System.Drawing.Color.Black
        Me.Label328.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label328.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.ForeColor = System.Drawing.Color.White
        Me.Label328.Location = New System.Drawing.Point(288, 440)
        Me.Label328.Margin = New System.Windows.Forms.Padding(0)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(32, 22)
        Me.Label328.TabIndex = 310
        Me.Label328.Text = "000"
        Me.Label328.Visible = False
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.BackColor = System.Drawing.Color.Black
        Me.Label329.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label329.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.ForeColor = System.Drawing.Color.White
        Me.Label329.Location = New System.Drawing.Point(320, 440)
        Me.Label329.Margin = New System.Windows.Forms.Padding(0)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(32, 22)
        Me.Label329.TabIndex = 311
        Me.Label329.Text = "000"
        Me.Label329.Visible = False
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.BackColor = System.Drawing.Color.Black
        Me.Label330.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label330.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.ForeColor = System.Drawing.Color.White
        Me.Label330.Location = New System.Drawing.Point(352, 440)
        Me.Label330.Margin = New System.Windows.Forms.Padding(0)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(32, 22)
        Me.Label330.TabIndex = 312
        Me.Label330.Text = "000"
        Me.Label330.Visible = False
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.BackColor = System.Drawing.Color.Black
        Me.Label331.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label331.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.ForeColor = System.Drawing.Color.White
        Me.Label331.Location = New System.Drawing.Point(384, 440)
        Me.Label331.Margin = New System.Windows.Forms.Padding(0)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(32, 22)
        Me.Label331.TabIndex = 313
        Me.Label331.Text = "000"
        Me.Label331.Visible = False
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.BackColor = System.Drawing.Color.Black
        Me.Label332.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label332.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.ForeColor = System.Drawing.Color.White
        Me.Label332.Location = New System.Drawing.Point(416, 440)
        Me.Label332.Margin = New System.Windows.Forms.Padding(0)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(32, 22)
        Me.Label332.TabIndex = 314
        Me.Label332.Text = "000"
        Me.Label332.Visible = False
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.BackColor = System.Drawing.Color.Black
        Me.Label333.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label333.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.ForeColor = System.Drawing.Color.White
        Me.Label333.Location = New System.Drawing.Point(448, 440)
        Me.Label333.Margin = New System.Windows.Forms.Padding(0)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(32, 22)
        Me.Label333.TabIndex = 315
        Me.Label333.Text = "000"
        Me.Label333.Visible = False
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.BackColor = System.Drawing.Color.Black
        Me.Label334.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label334.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.ForeColor = System.Drawing.Color.White
        Me.Label334.Location = New System.Drawing.Point(0, 462)
        Me.Label334.Margin = New System.Windows.Forms.Padding(0)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(32, 22)
        Me.Label334.TabIndex = 316
        Me.Label334.Text = "000"
        Me.Label334.Visible = False
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.BackColor = System.Drawing.Color.Black
        Me.Label335.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label335.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.ForeColor = System.Drawing.Color.White
        Me.Label335.Location = New System.Drawing.Point(32, 462)
        Me.Label335.Margin = New System.Windows.Forms.Padding(0)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(32, 22)
        Me.Label335.TabIndex = 317
        Me.Label335.Text = "000"
        Me.Label335.Visible = False
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.BackColor = System.Drawing.Color.Black
        Me.Label336.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label336.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.ForeColor = System.Drawing.Color.White
        Me.Label336.Location = New System.Drawing.Point(64, 462)
        Me.Label336.Margin = New System.Windows.Forms.Padding(0)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(32, 22)
        Me.Label336.TabIndex = 318
        Me.Label336.Text = "000"
        Me.Label336.Visible = False
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.BackColor = System.Drawing.Color.Black
        Me.Label337.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label337.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.ForeColor = System.Drawing.Color.White
        Me.Label337.Location = New System.Drawing.Point(96, 462)
        Me.Label337.Margin = New System.Windows.Forms.Padding(0)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(32, 22)
        Me.Label337.TabIndex = 319
        Me.Label337.Text = "000"
        Me.Label337.Visible = False
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.BackColor = System.Drawing.Color.Black
        Me.Label338.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label338.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.ForeColor = System.Drawing.Color.White
        Me.Label338.Location = New System.Drawing.Point(128, 462)
        Me.Label338.Margin = New System.Windows.Forms.Padding(0)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(32, 22)
        Me.Label338.TabIndex = 320
        Me.Label338.Text = "000"
        Me.Label338.Visible = False
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.BackColor = System.Drawing.Color.Black
        Me.Label339.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label339.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.ForeColor = System.Drawing.Color.White
        Me.Label339.Location = New System.Drawing.Point(160, 462)
        Me.Label339.Margin = New System.Windows.Forms.Padding(0)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(32, 22)
        Me.Label339.TabIndex = 321
        Me.Label339.Text = "000"
        Me.Label339.Visible = False
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.BackColor = System.Drawing.Color.Black
        Me.Label340.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label340.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.ForeColor = System.Drawing.Color.White
        Me.Label340.Location = New System.Drawing.Point(192, 462)
        Me.Label340.Margin = New System.Windows.Forms.Padding(0)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(32, 22)
        Me.Label340.TabIndex = 322
        Me.Label340.Text = "000"
        Me.Label340.Visible = False
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.BackColor = System.Drawing.Color.Black
        Me.Label341.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label341.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.ForeColor = System.Drawing.Color.White
        Me.Label341.Location = New System.Drawing.Point(224, 462)
        Me.Label341.Margin = New System.Windows.Forms.Padding(0)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(32, 22)
        Me.Label341.TabIndex = 323
        Me.Label341.Text = "000"
        Me.Label341.Visible = False
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.BackColor = System.Drawing.Color.Black
        Me.Label342.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label342.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.ForeColor = System.Drawing.Color.White
        Me.Label342.Location = New System.Drawing.Point(256, 462)
        Me.Label342.Margin = New System.Windows.Forms.Padding(0)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(32, 22)
        Me.Label342.TabIndex = 324
        Me.Label342.Text = "000"
        Me.Label342.Visible = False
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.BackColor = System.Drawing.Color.Black
        Me.Label343.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label343.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.ForeColor = System.Drawing.Color.White
        Me.Label343.Location = New System.Drawing.Point(288, 462)
        Me.Label343.Margin = New System.Windows.Forms.Padding(0)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(32, 22)
        Me.Label343.TabIndex = 325
        Me.Label343.Text = "000"
        Me.Label343.Visible = False
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.BackColor = System.Drawing.Color.Black
        Me.Label344.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label344.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.ForeColor = System.Drawing.Color.White
        Me.Label344.Location = New System.Drawing.Point(320, 462)
        Me.Label344.Margin = New System.Windows.Forms.Padding(0)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(32, 22)
        Me.Label344.TabIndex = 326
        Me.Label344.Text = "000"
        Me.Label344.Visible = False
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.BackColor = System.Drawing.Color.Black
        Me.Label345.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label345.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.ForeColor = System.Drawing.Color.White
        Me.Label345.Location = New System.Drawing.Point(352, 462)
        Me.Label345.Margin = New System.Windows.Forms.Padding(0)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(32, 22)
        Me.Label345.TabIndex = 327
        Me.Label345.Text = "000"
        Me.Label345.Visible = False
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.BackColor = System.Drawing.Color.Black
        Me.Label346.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label346.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.ForeColor = System.Drawing.Color.White
        Me.Label346.Location = New System.Drawing.Point(384, 462)
        Me.Label346.Margin = New System.Windows.Forms.Padding(0)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(32, 22)
        Me.Label346.TabIndex = 328
        Me.Label346.Text = "000"
        Me.Label346.Visible = False
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.BackColor = System.Drawing.Color.Black
        Me.Label347.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label347.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.ForeColor = System.Drawing.Color.White
        Me.Label347.Location = New System.Drawing.Point(416, 462)
        Me.Label347.Margin = New System.Windows.Forms.Padding(0)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(32, 22)
        Me.Label347.TabIndex = 329
        Me.Label347.Text = "000"
        Me.Label347.Visible = False
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.BackColor = System.Drawing.Color.Black
        Me.Label348.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label348.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.ForeColor = System.Drawing.Color.White
        Me.Label348.Location = New System.Drawing.Point(448, 462)
        Me.Label348.Margin = New System.Windows.Forms.Padding(0)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(32, 22)
        Me.Label348.TabIndex = 330
        Me.Label348.Text = "000"
        Me.Label348.Visible = False
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.BackColor = System.Drawing.Color.Black
        Me.Label349.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label349.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.ForeColor = System.Drawing.Color.White
        Me.Label349.Location = New System.Drawing.Point(0, 484)
        Me.Label349.Margin = New System.Windows.Forms.Padding(0)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(32, 22)
        Me.Label349.TabIndex = 331
        Me.Label349.Text = "000"
        Me.Label349.Visible = False
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.BackColor = System.Drawing.Color.Black
        Me.Label350.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label350.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.ForeColor = System.Drawing.Color.White
        Me.Label350.Location = New System.Drawing.Point(32, 484)
        Me.Label350.Margin = New System.Windows.Forms.Padding(0)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(32, 22)
        Me.Label350.TabIndex = 332
        Me.Label350.Text = "000"
        Me.Label350.Visible = False
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.BackColor = System.Drawing.Color.Black
        Me.Label351.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label351.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.ForeColor = System.Drawing.Color.White
        Me.Label351.Location = New System.Drawing.Point(64, 484)
        Me.Label351.Margin = New System.Windows.Forms.Padding(0)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(32, 22)
        Me.Label351.TabIndex = 333
        Me.Label351.Text = "000"
        Me.Label351.Visible = False
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.BackColor = System.Drawing.Color.Black
        Me.Label352.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label352.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.ForeColor = System.Drawing.Color.White
        Me.Label352.Location = New System.Drawing.Point(96, 484)
        Me.Label352.Margin = New System.Windows.Forms.Padding(0)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(32, 22)
        Me.Label352.TabIndex = 334
        Me.Label352.Text = "000"
        Me.Label352.Visible = False
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.BackColor = System.Drawing.Color.Black
        Me.Label353.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label353.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.ForeColor = System.Drawing.Color.White
        Me.Label353.Location = New System.Drawing.Point(128, 484)
        Me.Label353.Margin = New System.Windows.Forms.Padding(0)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(32, 22)
        Me.Label353.TabIndex = 335
        Me.Label353.Text = "000"
        Me.Label353.Visible = False
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.BackColor = System.Drawing.Color.Black
        Me.Label354.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label354.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
