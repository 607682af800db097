Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Label354.ForeColor = System.Drawing.Color.White
        Label354.Location = New System.Drawing.Point(160, 484)
        Label354.Margin = New System.Windows.Forms.Padding(0)
        Label354.Name = "Label354"
        Label354.Size = New System.Drawing.Size(32, 22)
        Label354.TabIndex = 336
        Label354.Text = "000"
        Label354.Visible = False
        '
        'Label355
        '
        Label355.AutoSize = True
        Label355.BackColor = System.Drawing.Color.Black
        Label355.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label355.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label355.ForeColor = System.Drawing.Color.White
        Label355.Location = New System.Drawing.Point(192, 484)
        Label355.Margin = New System.Windows.Forms.Padding(0)
        Label355.Name = "Label355"
        Label355.Size = New System.Drawing.Size(32, 22)
        Label355.TabIndex = 337
        Label355.Text = "000"
        Label355.Visible = False
        '
        'Label356
        '
        Label356.AutoSize = True
        Label356.BackColor = System.Drawing.Color.Black
        Label356.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label356.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label356.ForeColor = System.Drawing.Color.White
        Label356.Location = New System.Drawing.Point(224, 484)
        Label356.Margin = New System.Windows.Forms.Padding(0)
        Label356.Name = "Label356"
        Label356.Size = New System.Drawing.Size(32, 22)
        Label356.TabIndex = 338
        Label356.Text = "000"
        Label356.Visible = False
        '
        'Label357
        '
        Label357.AutoSize = True
        Label357.BackColor = System.Drawing.Color.Black
        Label357.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label357.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label357.ForeColor = System.Drawing.Color.White
        Label357.Location = New System.Drawing.Point(256, 484)
        Label357.Margin = New System.Windows.Forms.Padding(0)
        Label357.Name = "Label357"
        Label357.Size = New System.Drawing.Size(32, 22)
        Label357.TabIndex = 339
        Label357.Text = "000"
        Label357.Visible = False
        '
        'Label358
        '
        Label358.AutoSize = True
        Label358.BackColor = System.Drawing.Color.Black
        Label358.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label358.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label358.ForeColor = System.Drawing.Color.White
        Label358.Location = New System.Drawing.Point(288, 484)
        Label358.Margin = New System.Windows.Forms.Padding(0)
        Label358.Name = "Label358"
        Label358.Size = New System.Drawing.Size(32, 22)
        Label358.TabIndex = 340
        Label358.Text = "000"
        Label358.Visible = False
        '
        'Label359
        '
        Label359.AutoSize = True
        Label359.BackColor = System.Drawing.Color.Black
        Label359.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label359.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label359.ForeColor = System.Drawing.Color.White
        Label359.Location = New System.Drawing.Point(320, 484)
        Label359.Margin = New System.Windows.Forms.Padding(0)
        Label359.Name = "Label359"
        Label359.Size = New System.Drawing.Size(32, 22)
        Label359.TabIndex = 341
        Label359.Text = "000"
        Label359.Visible = False
        '
        'Label360
        '
        Label360.AutoSize = True
        Label360.BackColor = System.Drawing.Color.Black
        Label360.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label360.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label360.ForeColor = System.Drawing.Color.White
        Label360.Location = New System.Drawing.Point(352, 484)
        Label360.Margin = New System.Windows.Forms.Padding(0)
        Label360.Name = "Label360"
        Label360.Size = New System.Drawing.Size(32, 22)
        Label360.TabIndex = 342
        Label360.Text = "000"
        Label360.Visible = False
        '
        'Label361
        '
        Label361.AutoSize = True
        Label361.BackColor = System.Drawing.Color.Black
        Label361.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label361.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label361.ForeColor = System.Drawing.Color.White
        Label361.Location = New System.Drawing.Point(384, 484)
        Label361.Margin = New System.Windows.Forms.Padding(0)
        Label361.Name = "Label361"
        Label361.Size = New System.Drawing.Size(32, 22)
        Label361.TabIndex = 343
        Label361.Text = "000"
        Label361.Visible = False
        '
        'Label362
        '
        Label362.AutoSize = True
        Label362.BackColor = System.Drawing.Color.Black
        Label362.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label362.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label362.ForeColor = System.Drawing.Color.White
        Label362.Location = New System.Drawing.Point(416, 484)
        Label362.Margin = New System.Windows.Forms.Padding(0)
        Label362.Name = "Label362"
        Label362.Size = New System.Drawing.Size(32, 22)
        Label362.TabIndex = 344
        Label362.Text = "000"
        Label362.Visible = False
        '
        'Label363
        '
        Label363.AutoSize = True
        Label363.BackColor = System.Drawing.Color.Black
        Label363.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label363.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label363.ForeColor = System.Drawing.Color.White
        Label363.Location = New System.Drawing.Point(448, 484)
        Label363.Margin = New System.Windows.Forms.Padding(0)
        Label363.Name = "Label363"
        Label363.Size = New System.Drawing.Size(32, 22)
        Label363.TabIndex = 345
        Label363.Text = "000"
        Label363.Visible = False
        '
        'Label364
        '
        Label364.AutoSize = True
        Label364.BackColor = System.Drawing.Color.Black
        Label364.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label364.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label364.ForeColor = System.Drawing.Color.White
        Label364.Location = New System.Drawing.Point(0, 506)
        Label364.Margin = New System.Windows.Forms.Padding(0)
        Label364.Name = "Label364"
        Label364.Size = New System.Drawing.Size(32, 22)
        Label364.TabIndex = 346
        Label364.Text = "000"
        Label364.Visible = False
        '
        'Label365
        '
        Label365.AutoSize = True
        Label365.BackColor = System.Drawing.Color.Black
        Label365.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label365.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label365.ForeColor = System.Drawing.Color.White
        Label365.Location = New System.Drawing.Point(32, 506)
        Label365.Margin = New System.Windows.Forms.Padding(0)
        Label365.Name = "Label365"
        Label365.Size = New System.Drawing.Size(32, 22)
        Label365.TabIndex = 347
        Label365.Text = "000"
        Label365.Visible = False
        '
        'Label366
        '
        Label366.AutoSize = True
        Label366.BackColor = System.Drawing.Color.Black
        Label366.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label366.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label366.ForeColor = System.Drawing.Color.White
        Label366.Location = New System.Drawing.Point(64, 506)
        Label366.Margin = New System.Windows.Forms.Padding(0)
        Label366.Name = "Label366"
        Label366.Size = New System.Drawing.Size(32, 22)
        Label366.TabIndex = 348
        Label366.Text = "000"
        Label366.Visible = False
        '
        'Label367
        '
        Label367.AutoSize = True
        Label367.BackColor = System.Drawing.Color.Black
        Label367.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label367.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label367.ForeColor = System.Drawing.Color.White
        Label367.Location = New System.Drawing.Point(96, 506)
        Label367.Margin = New System.Windows.Forms.Padding(0)
        Label367.Name = "Label367"
        Label367.Size = New System.Drawing.Size(32, 22)
        Label367.TabIndex = 349
        Label367.Text = "000"
        Label367.Visible = False
        '
        'Label368
        '
        Label368.AutoSize = True
        Label368.BackColor = System.Drawing.Color.Black
        Label368.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label368.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label368.ForeColor = System.Drawing.Color.White
        Label368.Location = New System.Drawing.Point(128, 506)
        Label368.Margin = New System.Windows.Forms.Padding(0)
        Label368.Name = "Label368"
        Label368.Size = New System.Drawing.Size(32, 22)
        Label368.TabIndex = 350
        Label368.Text = "000"
        Label368.Visible = False
        '
        'Label369
        '
        Label369.AutoSize = True
        Label369.BackColor = System.Drawing.Color.Black
        Label369.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label369.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label369.ForeColor = System.Drawing.Color.White
        Label369.Location = New System.Drawing.Point(160, 506)
        Label369.Margin = New System.Windows.Forms.Padding(0)
        Label369.Name = "Label369"
        Label369.Size = New System.Drawing.Size(32, 22)
        Label369.TabIndex = 351
        Label369.Text = "000"
        Label369.Visible = False
        '
        'Label370
        '
        Label370.AutoSize = True
        Label370.BackColor = System.Drawing.Color.Black
        Label370.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label370.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label370.ForeColor = System.Drawing.Color.White
        Label370.Location = New System.Drawing.Point(192, 506)
        Label370.Margin = New System.Windows.Forms.Padding(0)
        Label370.Name = "Label370"
        Label370.Size = New System.Drawing.Size(32, 22)
        Label370.TabIndex = 352
        Label370.Text = "000"
        Label370.Visible = False
        '
        'Label371
        '
        Label371.AutoSize = True
        Label371.BackColor = System.Drawing.Color.Black
        Label371.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label371.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label371.ForeColor = System.Drawing.Color.White
        Label371.Location = New System.Drawing.Point(224, 506)
        Label371.Margin = New System.Windows.Forms.Padding(0)
        Label371.Name = "Label371"
        Label371.Size = New System.Drawing.Size(32, 22)
        Label371.TabIndex = 353
        Label371.Text = "000"
        Label371.Visible = False
        '
        'Label372
        '
        Label372.AutoSize = True
        Label372.BackColor = System.Drawing.Color.Black
        Label372.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label372.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label372.ForeColor = System.Drawing.Color.White
        Label372.Location = New System.Drawing.Point(256, 506)
        Label372.Margin = New System.Windows.Forms.Padding(0)
        Label372.Name = "Label372"
        Label372.Size = New System.Drawing.Size(32, 22)
        Label372.TabIndex = 354
        Label372.Text = "000"
        Label372.Visible = False
        '
        'Label373
        '
        Label373.AutoSize = True
        Label373.BackColor = System.Drawing.Color.Black
        Label373.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label373.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label373.ForeColor = System.Drawing.Color.White
        Label373.Location = New System.Drawing.Point(288, 506)
        Label373.Margin = New System.Windows.Forms.Padding(0)
        Label373.Name = "Label373"
        Label373.Size = New System.Drawing.Size(32, 22)
        Label373.TabIndex = 355
        Label373.Text = "000"
        Label373.Visible = False
        '
        'Label374
        '
        Label374.AutoSize = True
        Label374.BackColor = System.Drawing.Color.Black
        Label374.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label374.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label374.ForeColor = System.Drawing.Color.White
        Label374.Location = New System.Drawing.Point(320, 506)
        Label374.Margin = New System.Windows.Forms.Padding(0)
        Label374.Name = "Label374"
        Label374.Size = New System.Drawing.Size(32, 22)
        Label374.TabIndex = 356
        Label374.Text = "000"
        Label374.Visible = False
        '
        'Label375
        '
        Label375.AutoSize = True
        Label375.BackColor = System.Drawing.Color.Black
        Label375.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label375.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label375.ForeColor = System.Drawing.Color.White
        Label375.Location = New System.Drawing.Point(352, 506)
        Label375.Margin = New System.Windows.Forms.Padding(0)
        Label375.Name = "Label375"
        Label375.Size = New System.Drawing.Size(32, 22)
        Label375.TabIndex = 357
        Label375.Text = "000"
        Label375.Visible = False
        '
        'Label376
        '
        Label376.AutoSize = True
        Label376.BackColor = System.Drawing.Color.Black
        Label376.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label376.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label376.ForeColor = System.Drawing.Color.White
        Label376.Location = New System.Drawing.Point(384, 506)
        Label376.Margin = New System.Windows.Forms.Padding(0)
        Label376.Name = "Label376"
        Label376.Size = New System.Drawing.Size(32, 22)
        Label376.TabIndex = 358
        Label376.Text = "000"
        Label376.Visible = False
        '
        'Label377
        '
        Label377.AutoSize = True
        Label377.BackColor = System.Drawing.Color.Black
        Label377.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label377.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label377.ForeColor = System.Drawing.Color.White
        Label377.Location = New System.Drawing.Point(416, 506)
        Label377.Margin = New System.Windows.Forms.Padding(0)
        Label377.Name = "Label377"
        Label377.Size = New System.Drawing.Size(32, 22)
        Label377.TabIndex = 359
        Label377.Text = "000"
        Label377.Visible = False
        '
        'Label378
        '
        Label378.AutoSize = True
        Label378.BackColor = System.Drawing.Color.Black
        Label378.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label378.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label378.ForeColor = System.Drawing.Color.White
        Label378.Location = New System.Drawing.Point(448, 506)
        Label378.Margin = New System.Windows.Forms.Padding(0)
        Label378.Name = "Label378"
        Label378.Size = New System.Drawing.Size(32, 22)
        Label378.TabIndex = 360
        Label378.Text = "000"
        Label378.Visible = False
        '
        'Label379
        '
        Label379.AutoSize = True
        Label379.BackColor = System.Drawing.Color.Black
        Label379.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label379.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label379.ForeColor = System.Drawing.Color.White
        Label379.Location = New System.Drawing.Point(0, 528)
        Label379.Margin = New System.Windows.Forms.Padding(0)
        Label379.Name = "Label379"
        Label379.Size = New System.Drawing.Size(32, 22)
        Label379.TabIndex = 361
        Label379.Text = "000"
        Label379.Visible = False
        '
        'Label380
        '
        Label380.AutoSize = True
        Label380.BackColor = System.Drawing.Color.Black
        Label380.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label380.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label380.ForeColor = System.Drawing.Color.White
        Label380.Location = New System.Drawing.Point(32, 528)
        Label380.Margin = New System.Windows.Forms.Padding(0)
        Label380.Name = "Label380"
        Label380.Size = New System.Drawing.Size(32, 22)
        Label380.TabIndex = 362
        Label380.Text = "000"
        Label380.Visible = False
        '
        'Label381
        '
        Label381.AutoSize = True
        Label381.BackColor = System.Drawing.Color.Black
        Label381.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label381.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label381.ForeColor = System.Drawing.Color.White
        Label381.Location = New System.Drawing.Point(64, 528)
        Label381.Margin = New System.Windows.Forms.Padding(0)
        Label381.Name = "Label381"
        Label381.Size = New System.Drawing.Size(32, 22)
        Label381.TabIndex = 363
        Label381.Text = "000"
        Label381.Visible = False
        '
        'Label382
        '
        Label382.AutoSize = True
        Label382.BackColor = System.Drawing.Color.Black
        Label382.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label382.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label382.ForeColor = System.Drawing.Color.White
        Label382.Location = New System.Drawing.Point(96, 528)
        Label382.Margin = New System.Windows.Forms.Padding(0)
        Label382.Name = "Label382"
        Label382.Size = New System.Drawing.Size(32, 22)
        Label382.TabIndex = 364
        Label382.Text = "000"
        Label382.Visible = False
        '
        'Label383
        '
        Label383.AutoSize = True
        Label383.BackColor = System.Drawing.Color.Black
        Label383.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label383.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label383.ForeColor = System.Drawing.Color.White
        Label383.Location = New System.Drawing.Point(128, 528)
        Label383.Margin = New System.Windows.Forms.Padding(0)
        Label383.Name = "Label383"
        Label383.Size = New System.Drawing.Size(32, 22)
        Label383.TabIndex = 365
        Label383.Text = "000"
        Label383.Visible = False
        '
        'Label384
        '
        Label384.AutoSize = True
        Label384.BackColor = System.Drawing.Color.Black
        Label384.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label384.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label384.ForeColor = System.Drawing.Color.White
        Label384.Location = New System.Drawing.Point(160, 528)
        Label384.Margin = New System.Windows.Forms.Padding(0)
        Label384.Name = "Label384"
        Label384.Size = New System.Drawing.Size(32, 22)
        Label384.TabIndex = 366
        Label384.Text = "000"
        Label384.Visible = False
        '
        'Label385
        '
        Label385.AutoSize = True
        Label385.BackColor = System.Drawing.Color.Black
        Label385.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label385.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label385.ForeColor = System.Drawing.Color.White
        Label385.Location = New System.Drawing.Point(192, 528)
        Label385.Margin = New System.Windows.Forms.Padding(0)
        Label385.Name = "Label385"
        Label385.Size = New System.Drawing.Size(32, 22)
        Label385.TabIndex = 367
        Label385.Text = "000"
        Label385.Visible = False
        '
        'Label386
        '
        Label386.AutoSize = True
        Label386.BackColor = System.Drawing.Color.Black
        Label386.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label386.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label386.ForeColor = System.Drawing.Color.White
        Label386.Location = New System.Drawing.Point(224, 528)
        Label386.Margin = New System.Windows.Forms.Padding(0)
        Label386.Name = "Label386"
        Label386.Size = New System.Drawing.Size(32, 22)
        Label386.TabIndex = 368
        Label386.Text = "000"
        Label386.Visible = False
        '
        'Label387
        '
        Label387.AutoSize = True
        Label387.BackColor = System.Drawing.Color.Black
        Label387.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label387.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label387.ForeColor = System.Drawing.Color.White
        Label387.Location = New System.Drawing.Point(256, 528)
        Label387.Margin = New System.Windows.Forms.Padding(0)
        Label387.Name = "Label387"
        Label387.Size = New System.Drawing.Size(32, 22)
        Label387.TabIndex = 369
        Label387.Text = "000"
        Label387.Visible = False
        '
        'Label388
        '
        Label388.AutoSize = True
        Label388.BackColor = System.Drawing.Color.Black
        Label388.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label388.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label388.ForeColor = System.Drawing.Color.White
        Label388.Location = New System.Drawing.Point(288, 528)
        Label388.Margin = New System.Windows.Forms.Padding(0)
        Label388.Name = "Label388"
        Label388.Size = New System.Drawing.Size(32, 22)
        Label388.TabIndex = 370
        Label388.Text = "000"
        Label388.Visible = False
        '
        'Label389
        '
        Label389.AutoSize = True
        Label389.BackColor = System.Drawing.Color.Black
        Label389.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label389.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label389.ForeColor = System.Drawing.Color.White
        Label389.Location = New System.Drawing.Point(320, 528)
        Label389.Margin = New System.Windows.Forms.Padding(0)
        Label389.Name = "Label389"
        Label389.Size = New System.Drawing.Size(32, 22)
        Label389.TabIndex = 371
        Label389.Text = "000"
        Label389.Visible = False
        '
        'Label390
        '
        Label390.AutoSize = True
        Label390.BackColor = System.Drawing.Color.Black
        Label390.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label390.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label390.ForeColor = System.Drawing.Color.White
        Label390.Location = New System.Drawing.Point(352, 528)
        Label390.Margin = New System.Windows.Forms.Padding(0)
        Label390.Name = "Label390"
        Label390.Size = New System.Drawing.Size(32, 22)
        Label390.TabIndex = 372
        Label390.Text = "000"
        Label390.Visible = False
        '
        'Label391
        '
        Label391.AutoSize = True
        Label391.BackColor = System.Drawing.Color.Black
        Label391.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label391.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label391.ForeColor = System.Drawing.Color.White
        Label391.Location = New System.Drawing.Point(384, 528)
        Label391.Margin = New System.Windows.Forms.Padding(0)
        Label391.Name = "Label391"
        Label391.Size = New System.Drawing.Size(32, 22)
        Label391.TabIndex = 373
        Label391.Text = "000"
        Label391.Visible = False
        '
        'Label392
        '
        Label392.AutoSize = True
        Label392.BackColor = System.Drawing.Color.Black
        Label392.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label392.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label392.ForeColor = System.Drawing.Color.White
        Label392.Location = New System.Drawing.Point(416, 528)
        Label392.Margin = New System.Windows.Forms.Padding(0)
        Label392.Name = "Label392"
        Label392.Size = New System.Drawing.Size(32, 22)
        Label392.TabIndex = 374
        Label392.Text = "000"
        Label392.Visible = False
        '
        'Label393
        '
        Label393.AutoSize = True
        Label393.BackColor = System.Drawing.Color.Black
        Label393.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label393.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label393.ForeColor = System.Drawing.Color.White
        Label393.Location = New System.Drawing.Point(448, 528)
        Label393.Margin = New System.Windows.Forms.Padding(0)
        Label393.Name = "Label393"
        Label393.Size = New System.Drawing.Size(32, 22)
        Label393.TabIndex = 375
        Label393.Text = "000"
        Label393.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(1102, 673)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Club Raffle"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
