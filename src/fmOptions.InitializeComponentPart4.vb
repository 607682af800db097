Partial Class fmOptions
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        Me.Panel1.Controls.Add(Me.Label81)
        Me.Panel1.Controls.Add(Me.lingo80)
        Me.Panel1.Controls.Add(Me.spk80)
        Me.Panel1.Controls.Add(Me.Label82)
        Me.Panel1.Controls.Add(Me.lingo79)
        Me.Panel1.Controls.Add(Me.spk79)
        Me.Panel1.Controls.Add(Me.Label83)
        Me.Panel1.Controls.Add(Me.lingo78)
        Me.Panel1.Controls.Add(Me.spk78)
        Me.Panel1.Controls.Add(Me.Label84)
        Me.Panel1.Controls.Add(Me.lingo77)
        Me.Panel1.Controls.Add(Me.spk77)
        Me.Panel1.Controls.Add(Me.Label85)
        Me.Panel1.Controls.Add(Me.lingo76)
        Me.Panel1.Controls.Add(Me.spk76)
        Me.Panel1.Controls.Add(Me.Label86)
        Me.Panel1.Controls.Add(Me.lingo75)
        Me.Panel1.Controls.Add(Me.spk75)
        Me.Panel1.Controls.Add(Me.Label87)
        Me.Panel1.Controls.Add(Me.lingo74)
        Me.Panel1.Controls.Add(Me.spk74)
        Me.Panel1.Controls.Add(Me.Label88)
        Me.Panel1.Controls.Add(Me.lingo73)
        Me.Panel1.Controls.Add(Me.spk73)
        Me.Panel1.Controls.Add(Me.Label89)
        Me.Panel1.Controls.Add(Me.lingo72)
        Me.Panel1.Controls.Add(Me.spk72)
        Me.Panel1.Controls.Add(Me.Label90)
        Me.Panel1.Controls.Add(Me.lingo71)
        Me.Panel1.Controls.Add(Me.spk71)
        Me.Panel1.Controls.Add(Me.Label91)
        Me.Panel1.Controls.Add(Me.lingo70)
        Me.Panel1.Controls.Add(Me.spk70)
        Me.Panel1.Controls.Add(Me.Label92)
        Me.Panel1.Controls.Add(Me.lingo69)
        Me.Panel1.Controls.Add(Me.spk69)
        Me.Panel1.Controls.Add(Me.Label93)
        Me.Panel1.Controls.Add(Me.lingo68)
        Me.Panel1.Controls.Add(Me.spk68)
        Me.Panel1.Controls.Add(Me.Label94)
        Me.Panel1.Controls.Add(Me.lingo67)
        Me.Panel1.Controls.Add(Me.spk67)
        Me.Panel1.Controls.Add(Me.Label95)
        Me.Panel1.Controls.Add(Me.lingo66)
        Me.Panel1.Controls.Add(Me.spk66)
        Me.Panel1.Controls.Add(Me.Label96)
        Me.Panel1.Controls.Add(Me.lingo65)
        Me.Panel1.Controls.Add(Me.spk65)
        Me.Panel1.Controls.Add(Me.Label97)
        Me.Panel1.Controls.Add(Me.lingo64)
        Me.Panel1.Controls.Add(Me.spk64)
        Me.Panel1.Controls.Add(Me.Label98)
        Me.Panel1.Controls.Add(Me.lingo63)
        Me.Panel1.Controls.Add(Me.spk63)
        Me.Panel1.Controls.Add(Me.Label99)
        Me.Panel1.Controls.Add(Me.lingo62)
        Me.Panel1.Controls.Add(Me.spk62)
        Me.Panel1.Controls.Add(Me.Label100)
        Me.Panel1.Controls.Add(Me.lingo61)
        Me.Panel1.Controls.Add(Me.spk61)
        Me.Panel1.Controls.Add(Me.Label101)
        Me.Panel1.Controls.Add(Me.lingo60)
        Me.Panel1.Controls.Add(Me.spk60)
        Me.Panel1.Controls.Add(Me.Label102)
        Me.Panel1.Controls.Add(Me.lingo59)
        Me.Panel1.Controls.Add(Me.spk59)
        Me.Panel1.Controls.Add(Me.Label103)
        Me.Panel1.Controls.Add(Me.lingo58)
        Me.Panel1.Controls.Add(Me.spk58)
        Me.Panel1.Controls.Add(Me.Label104)
        Me.Panel1.Controls.Add(Me.lingo57)
        Me.Panel1.Controls.Add(Me.spk57)
        Me.Panel1.Controls.Add(Me.Label105)
        Me.Panel1.Controls.Add(Me.lingo56)
        Me.Panel1.Controls.Add(Me.spk56)
        Me.Panel1.Controls.Add(Me.Label106)
        Me.Panel1.Controls.Add(Me.lingo55)
        Me.Panel1.Controls.Add(Me.spk55)
        Me.Panel1.Controls.Add(Me.Label107)
        Me.Panel1.Controls.Add(Me.lingo54)
        Me.Panel1.Controls.Add(Me.spk54)
        Me.Panel1.Controls.Add(Me.Label108)
        Me.Panel1.Controls.Add(Me.lingo53)
        Me.Panel1.Controls.Add(Me.spk53)
        Me.Panel1.Controls.Add(Me.Label109)
        Me.Panel1.Controls.Add(Me.lingo52)
        Me.Panel1.Controls.Add(Me.spk52)
        Me.Panel1.Controls.Add(Me.Label110)
        Me.Panel1.Controls.Add(Me.lingo51)
        Me.Panel1.Controls.Add(Me.spk51)
        Me.Panel1.Controls.Add(Me.Label111)
        Me.Panel1.Controls.Add(Me.lingo50)
        Me.Panel1.Controls.Add(Me.spk50)
        Me.Panel1.Controls.Add(Me.Label112)
        Me.Panel1.Controls.Add(Me.lingo49)
        Me.Panel1.Controls.Add(Me.spk49)
        Me.Panel1.Controls.Add(Me.Label113)
        Me.Panel1.Controls.Add(Me.lingo48)
        Me.Panel1.Controls.Add(Me.spk48)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.lingo47)
        Me.Panel1.Controls.Add(Me.spk47)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.lingo46)
        Me.Panel1.Controls.Add(Me.spk46)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.lingo45)
        Me.Panel1.Controls.Add(Me.spk45)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.lingo44)
        Me.Panel1.Controls.Add(Me.spk44)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.lingo43)
        Me.Panel1.Controls.Add(Me.spk43)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.lingo42)
        Me.Panel1.Controls.Add(Me.spk42)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.lingo41)
        Me.Panel1.Controls.Add(Me.spk41)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.lingo40)
        Me.Panel1.Controls.Add(Me.spk40)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.lingo39)
        Me.Panel1.Controls.Add(Me.spk39)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.lingo38)
        Me.Panel1.Controls.Add(Me.spk38)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.lingo37)
        Me.Panel1.Controls.Add(Me.spk37)
        Me.Panel1.Controls.Add(Me.Label59)
        Me.Panel1.Controls.Add(Me.lingo36)
        Me.Panel1.Controls.Add(Me.spk36)
        Me.Panel1.Controls.Add(Me.Label60)
        Me.Panel1.Controls.Add(Me.lingo35)
        Me.Panel1.Controls.Add(Me.spk35)
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Controls.Add(Me.lingo34)
        Me.Panel1.Controls.Add(Me.spk34)
        Me.Panel1.Controls.Add(Me.Label62)
        Me.Panel1.Controls.Add(Me.lingo33)
        Me.Panel1.Controls.Add(Me.spk33)
        Me.Panel1.Controls.Add(Me.Label63)
        Me.Panel1.Controls.Add(Me.lingo32)
        Me.Panel1.Controls.Add(Me.spk32)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.lingo31)
        Me.Panel1.Controls.Add(Me.spk31)
        Me.Panel1.Controls.Add(Me.Label65)
        Me.Panel1.Controls.Add(Me.lingo30)
        Me.Panel1.Controls.Add(Me.spk30)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.lingo29)
        Me.Panel1.Controls.Add(Me.spk29)
        Me.Panel1.Controls.Add(Me.Label67)
        Me.Panel1.Controls.Add(Me.lingo28)
        Me.Panel1.Controls.Add(Me.spk28)
        Me.Panel1.Controls.Add(Me.Label68)
        Me.Panel1.Controls.Add(Me.lingo27)
        Me.Panel1.Controls.Add(Me.spk27)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.lingo26)
        Me.Panel1.Controls.Add(Me.spk26)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Controls.Add(Me.lingo25)
        Me.Panel1.Controls.Add(Me.spk25)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.lingo24)
        Me.Panel1.Controls.Add(Me.spk24)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.lingo23)
        Me.Panel1.Controls.Add(Me.spk23)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.lingo22)
        Me.Panel1.Controls.Add(Me.spk22)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.lingo21)
        Me.Panel1.Controls.Add(Me.spk21)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.lingo20)
        Me.Panel1.Controls.Add(Me.spk20)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.lingo19)
        Me.Panel1.Controls.Add(Me.spk19)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.lingo18)
        Me.Panel1.Controls.Add(Me.spk18)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.lingo17)
        Me.Panel1.Controls.Add(Me.spk17)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.lingo16)
        Me.Panel1.Controls.Add(Me.spk16)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.lingo15)
        Me.Panel1.Controls.Add(Me.spk15)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.lingo14)
        Me.Panel1.Controls.Add(Me.spk14)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.lingo13)
        Me.Panel1.Controls.Add(Me.spk13)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.lingo12)
        Me.Panel1.Controls.Add(Me.spk12)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.lingo11)
        Me.Panel1.Controls.Add(Me.spk11)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.lingo10)
        Me.Panel1.Controls.Add(Me.spk10)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.lingo09)
        Me.Panel1.Controls.Add(Me.spk09)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.lingo08)
        Me.Panel1.Controls.Add(Me.spk08)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.lingo07)
        Me.Panel1.Controls.Add(Me.spk07)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.lingo06)
        Me.Panel1.Controls.Add(Me.spk06)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.lingo05)
        Me.Panel1.Controls.Add(Me.spk05)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.lingo04)
        Me.Panel1.Controls.Add(Me.spk04)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.lingo03)
        Me.Panel1.Controls.Add(Me.spk03)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.lingo02)
        Me.Panel1.Controls.Add(Me.spk02)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.lingo01)
        Me.Panel1.Controls.Add(Me.spk01)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Location = New System.Drawing.Point(8, 22)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(749, 122)
        Me.Panel1.TabIndex = 16
        '
        'lingo90
        '
        Me.lingo90.AllowDrop = True
        Me.lingo90.Location = New System.Drawing.Point(501, 1018)
        Me.lingo90.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo90.Name = "lingo90"
        Me.lingo90.Size = New System.Drawing.Size(165, 22)
        Me.lingo90.TabIndex = 291
        Me.lingo90.Text = "Full House"
        '
        'spk90
        '
        Me.spk90.Image = My.Resources.Resources.spk
        Me.spk90.Location = New System.Drawing.Point(668, 1018)
        Me.spk90.Margin = New System.Windows.Forms.Padding(0)
        Me.spk90.Name = "spk90"
        Me.spk90.Size = New System.Drawing.Size(29, 31)
        Me.spk90.TabIndex = 293
        Me.spk90.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(472, 1022)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(24, 16)
        Me.Label72.TabIndex = 292
        Me.Label72.Text = "90"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo89
        '
        Me.lingo89.AllowDrop = True
        Me.lingo89.Location = New System.Drawing.Point(268, 1018)
        Me.lingo89.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo89.Name = "lingo89"
        Me.lingo89.Size = New System.Drawing.Size(165, 22)
        Me.lingo89.TabIndex = 288
        Me.lingo89.Text = "Full House"
        '
        'spk89
        '
        Me.spk89.Image = My.Resources.Resources.spk
        Me.spk89.Location = New System.Drawing.Point(432, 1018)
        Me.spk89.Margin = New System.Windows.Forms.Padding(0)
        Me.spk89.Name = "spk89"
        Me.spk89.Size = New System.Drawing.Size(29, 31)
        Me.spk89.TabIndex = 290
        Me.spk89.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(239, 1022)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(24, 16)
        Me.Label73.TabIndex = 289
        Me.Label73.Text = "89"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo88
        '
        Me.lingo88.AllowDrop = True
        Me.lingo88.Location = New System.Drawing.Point(38, 1018)
        Me.lingo88.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo88.Name = "lingo88"
        Me.lingo88.Size = New System.Drawing.Size(165, 22)
        Me.lingo88.TabIndex = 285
        Me.lingo88.Text = "Full House"
        '
        'spk88
        '
        Me.spk88.Image = My.Resources.Resources.spk
        Me.spk88.Location = New System.Drawing.Point(202, 1018)
        Me.spk88.Margin = New System.Windows.Forms.Padding(0)
        Me.spk88.Name = "spk88"
        Me.spk88.Size = New System.Drawing.Size(29, 31)
        Me.spk88.TabIndex = 287
        Me.spk88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk88.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(8, 1022)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(24, 16)
        Me.Label74.TabIndex = 286
        Me.Label74.Text = "88"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo87
        '
        Me.lingo87.AllowDrop = True
        Me.lingo87.Location = New System.Drawing.Point(501, 982)
        Me.lingo87.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo87.Name = "lingo87"
        Me.lingo87.Size = New System.Drawing.Size(165, 22)
        Me.lingo87.TabIndex = 282
        Me.lingo87.Text = "Full House"
        '
        'spk87
        '
        Me.spk87.Image = My.Resources.Resources.spk
        Me.spk87.Location = New System.Drawing.Point(668, 982)
        Me.spk87.Margin = New System.Windows.Forms.Padding(0)
        Me.spk87.Name = "spk87"
        Me.spk87.Size = New System.Drawing.Size(29, 31)
        Me.spk87.TabIndex = 284
        Me.spk87.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(472, 988)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(24, 16)
        Me.Label75.TabIndex = 283
        Me.Label75.Text = "87"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo86
        '
        Me.lingo86.AllowDrop = True
        Me.lingo86.Location = New System.Drawing.Point(268, 982)
        Me.lingo86.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo86.Name = "lingo86"
        Me.lingo86.Size = New System.Drawing.Size(165, 22)
        Me.lingo86.TabIndex = 279
        Me.lingo86.Text = "Full House"
        '
        'spk86
        '
        Me.spk86.Image = My.Resources.Resources.spk
        Me.spk86.Location = New System.Drawing.Point(432, 982)
        Me.spk86.Margin = New System.Windows.Forms.Padding(0)
        Me.spk86.Name = "spk86"
        Me.spk86.Size = New System.Drawing.Size(29, 31)
        Me.spk86.TabIndex = 281
        Me.spk86.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(239, 988)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(24, 16)
        Me.Label76.TabIndex = 280
        Me.Label76.Text = "86"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo85
        '
        Me.lingo85.AllowDrop = True
        Me.lingo85.Location = New System.Drawing.Point(38, 982)
        Me.lingo85.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo85.Name = "lingo85"
        Me.lingo85.Size = New System.Drawing.Size(165, 22)
        Me.lingo85.TabIndex = 276
        Me.lingo85.Text = "Full House"
        '
        'spk85
        '
        Me.spk85.Image = My.Resources.Resources.spk
        Me.spk85.Location = New System.Drawing.Point(202, 982)
        Me.spk85.Margin = New System.Windows.Forms.Padding(0)
        Me.spk85.Name = "spk85"
        Me.spk85.Size = New System.Drawing.Size(29, 31)
        Me.spk85.TabIndex = 278
        Me.spk85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk85.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(8, 988)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(24, 16)
        Me.Label77.TabIndex = 277
        Me.Label77.Text = "85"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo84
        '
        Me.lingo84.AllowDrop = True
        Me.lingo84.Location = New System.Drawing.Point(501, 949)
        Me.lingo84.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo84.Name = "lingo84"
        Me.lingo84.Size = New System.Drawing.Size(165, 22)
        Me.lingo84.TabIndex = 273
        Me.lingo84.Text = "Full House"
        '
        'spk84
        '
        Me.spk84.Image = My.Resources.Resources.spk
        Me.spk84.Location = New System.Drawing.Point(668, 948)
        Me.spk84.Margin = New System.Windows.Forms.Padding(0)
        Me.spk84.Name = "spk84"
        Me.spk84.Size = New System.Drawing.Size(29, 31)
        Me.spk84.TabIndex = 275
        Me.spk84.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(472, 952)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(24, 16)
        Me.Label78.TabIndex = 274
        Me.Label78.Text = "84"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo83
        '
        Me.lingo83.AllowDrop = True
        Me.lingo83.Location = New System.Drawing.Point(268, 949)
        Me.lingo83.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo83.Name = "lingo83"
        Me.lingo83.Size = New System.Drawing.Size(165, 22)
        Me.lingo83.TabIndex = 270
        Me.lingo83.Text = "Full House"
        '
        'spk83
        '
        Me.spk83.Image = My.Resources.Resources.spk
        Me.spk83.Location = New System.Drawing.Point(432, 948)
        Me.spk83.Margin = New System.Windows.Forms.Padding(0)
        Me.spk83.Name = "spk83"
        Me.spk83.Size = New System.Drawing.Size(29, 31)
        Me.spk83.TabIndex = 272
        Me.spk83.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(239, 952)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(24, 16)
        Me.Label79.TabIndex = 271
        Me.Label79.Text = "83"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo82
        '
        Me.lingo82.AllowDrop = True
        Me.lingo82.Location = New System.Drawing.Point(38, 949)
        Me.lingo82.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo82.Name = "lingo82"
        Me.lingo82.Size = New System.Drawing.Size(165, 22)
        Me.lingo82.TabIndex = 267
        Me.lingo82.Text = "Full House"
        '
        'spk82
        '
        Me.spk82.Image = My.Resources.Resources.spk
        Me.spk82.Location = New System.Drawing.Point(202, 948)
        Me.spk82.Margin = New System.Windows.Forms.Padding(0)
        Me.spk82.Name = "spk82"
        Me.spk82.Size = New System.Drawing.Size(29, 31)
        Me.spk82.TabIndex = 269
        Me.spk82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk82.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(8, 952)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(24, 16)
        Me.Label80.TabIndex = 268
        Me.Label80.Text = "82"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo81
        '
        Me.lingo81.AllowDrop = True
        Me.lingo81.Location = New System.Drawing.Point(501, 914)
        Me.lingo81.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo81.Name = "lingo81"
        Me.lingo81.Size = New System.Drawing.Size(165, 22)
        Me.lingo81.TabIndex = 264
        Me.lingo81.Text = "Full House"
        '
        'spk81
        '
        Me.spk81.Image = My.Resources.Resources.spk
        Me.spk81.Location = New System.Drawing.Point(668, 912)
        Me.spk81.Margin = New System.Windows.Forms.Padding(0)
        Me.spk81.Name = "spk81"
        Me.spk81.Size = New System.Drawing.Size(29, 31)
        Me.spk81.TabIndex = 266
        Me.spk81.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(472, 918)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(24, 16)
        Me.Label81.TabIndex = 265
        Me.Label81.Text = "81"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo80
        '
        Me.lingo80.AllowDrop = True
        Me.lingo80.Location = New System.Drawing.Point(268, 914)
        Me.lingo80.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo80.Name = "lingo80"
        Me.lingo80.Size = New System.Drawing.Size(165, 22)
        Me.lingo80.TabIndex = 261
        Me.lingo80.Text = "Full House"
        '
        'spk80
        '
        Me.spk80.Image = My.Resources.Resources.spk
        Me.spk80.Location = New System.Drawing.Point(432, 912)
        Me.spk80.Margin = New System.Windows.Forms.Padding(0)
        Me.spk80.Name = "spk80"
        Me.spk80.Size = New System.Drawing.Size(29, 31)
        Me.spk80.TabIndex = 263
        Me.spk80.UseVisualStyleBackColor = True
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Location = New System.Drawing.Point(239, 918)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(24, 16)
        Me.Label82.TabIndex = 262
        Me.Label82.Text = "80"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo79
        '
        Me.lingo79.AllowDrop = True
        Me.lingo79.Location = New System.Drawing.Point(38, 914)
        Me.lingo79.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo79.Name = "lingo79"
        Me.lingo79.Size = New System.Drawing.Size(165, 22)
        Me.lingo79.TabIndex = 258
        Me.lingo79.Text = "Full House"
        '
        'spk79
        '
        Me.spk79.Image = My.Resources.Resources.spk
        Me.spk79.Location = New System.Drawing.Point(202, 912)
        Me.spk79.Margin = New System.Windows.Forms.Padding(0)
        Me.spk79.Name = "spk79"
        Me.spk79.Size = New System.Drawing.Size(29, 31)
        Me.spk79.TabIndex = 260
        Me.spk79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk79.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Location = New System.Drawing.Point(8, 918)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(24, 16)
        Me.Label83.TabIndex = 259
        Me.Label83.Text = "79"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo78
        '
        Me.lingo78.AllowDrop = True
        Me.lingo78.Location = New System.Drawing.Point(501, 880)
        Me.lingo78.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo78.Name = "lingo78"
        Me.lingo78.Size = New System.Drawing.Size(165, 22)
        Me.lingo78.TabIndex = 255
        Me.lingo78.Text = "Full House"
        '
        'spk78
        '
        Me.spk78.Image = My.Resources.Resources.spk
        Me.spk78.Location = New System.Drawing.Point(668, 879)
        Me.spk78.Margin = New System.Windows.Forms.Padding(0)
        Me.spk78.Name = "spk78"
        Me.spk78.Size = New System.Drawing.Size(29, 31)
        Me.spk78.TabIndex = 257
        Me.spk78.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(472, 884)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(24, 16)
        Me.Label84.TabIndex = 256
        Me.Label84.Text = "78"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo77
        '
        Me.lingo77.AllowDrop = True
        Me.lingo77.Location = New System.Drawing.Point(268, 880)
        Me.lingo77.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo77.Name = "lingo77"
        Me.lingo77.Size = New System.Drawing.Size(165, 22)
        Me.lingo77.TabIndex = 252
        Me.lingo77.Text = "Full House"
        '
        'spk77
        '
        Me.spk77.Image = My.Resources.Resources.spk
        Me.spk77.Location = New System.Drawing.Point(432, 879)
        Me.spk77.Margin = New System.Windows.Forms.Padding(0)
        Me.spk77.Name = "spk77"
        Me.spk77.Size = New System.Drawing.Size(29, 31)
        Me.spk77.TabIndex = 254
        Me.spk77.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(239, 884)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(24, 16)
        Me.Label85.TabIndex = 253
        Me.Label85.Text = "77"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo76
        '
        Me.lingo76.AllowDrop = True
        Me.lingo76.Location = New System.Drawing.Point(38, 880)
        Me.lingo76.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo76.Name = "lingo76"
        Me.lingo76.Size = New System.Drawing.Size(165, 22)
        Me.lingo76.TabIndex = 249
        Me.lingo76.Text = "Full House"
        '
        'spk76
        '
        Me.spk76.Image = My.Resources.Resources.spk
        Me.spk76.Location = New System.Drawing.Point(202, 879)
        Me.spk76.Margin = New System.Windows.Forms.Padding(0)
        Me.spk76.Name = "spk76"
        Me.spk76.Size = New System.Drawing.Size(29, 31)
        Me.spk76.TabIndex = 251
        Me.spk76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk76.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(8, 884)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(24, 16)
        Me.Label86.TabIndex = 250
        Me.Label86.Text = "76"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo75
        '
        Me.lingo75.AllowDrop = True
        Me.lingo75.Location = New System.Drawing.Point(501, 846)
        Me.lingo75.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo75.Name = "lingo75"
        Me.lingo75.Size = New System.Drawing.Size(165, 22)
        Me.lingo75.TabIndex = 246
        Me.lingo75.Text = "Full House"
        '
        'spk75
        '
        Me.spk75.Image = My.Resources.Resources.spk
        Me.spk75.Location = New System.Drawing.Point(668, 844)
        Me.spk75.Margin = New System.Windows.Forms.Padding(0)
        Me.spk75.Name = "spk75"
        Me.spk75.Size = New System.Drawing.Size(29, 31)
        Me.spk75.TabIndex = 248
        Me.spk75.UseVisualStyleBackColor = True
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Location = New System.Drawing.Point(472, 849)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(24, 16)
        Me.Label87.TabIndex = 247
        Me.Label87.Text = "75"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo74
        '
        Me.lingo74.AllowDrop = True
        Me.lingo74.Location = New System.Drawing.Point(268, 846)
        Me.lingo74.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo74.Name = "lingo74"
        Me.lingo74.Size = New System.Drawing.Size(165, 22)
        Me.lingo74.TabIndex = 243
        Me.lingo74.Text = "Full House"
        '
        'spk74
        '
        Me.spk74.Image = My.Resources.Resources.spk
        Me.spk74.Location = New System.Drawing.Point(432, 844)
        Me.spk74.Margin = New System.Windows.Forms.Padding(0)
        Me.spk74.Name = "spk74"
        Me.spk74.Size = New System.Drawing.Size(29, 31)
        Me.spk74.TabIndex = 245
        Me.spk74.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Location = New System.Drawing.Point(239, 849)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(24, 16)
        Me.Label88.TabIndex = 244
        Me.Label88.Text = "74"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo73
        '
        Me.lingo73.AllowDrop = True
        Me.lingo73.Location = New System.Drawing.Point(38, 846)
        Me.lingo73.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo73.Name = "lingo73"
        Me.lingo73.Size = New System.Drawing.Size(165, 22)
        Me.lingo73.TabIndex = 240
        Me.lingo73.Text = "Full House"
        '
        'spk73
        '
        Me.spk73.Image = My.Resources.Resources.spk
        Me.spk73.Location = New System.Drawing.Point(202, 844)
        Me.spk73.Margin = New System.Windows.Forms.Padding(0)
        Me.spk73.Name = "spk73"
        Me.spk73.Size = New System.Drawing.Size(29, 31)
        Me.spk73.TabIndex = 242
        Me.spk73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk73.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(8, 849)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(24, 16)
        Me.Label89.TabIndex = 241
        Me.Label89.Text = "73"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo72
        '
        Me.lingo72.AllowDrop = True
        Me.lingo72.Location = New System.Drawing.Point(501, 811)
        Me.lingo72.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo72.Name = "lingo72"
        Me.lingo72.Size = New System.Drawing.Size(165, 22)
        Me.lingo72.TabIndex = 237
        Me.lingo72.Text = "Full House"
        '
        'spk72
        '
        Me.spk72.Image = My.Resources.Resources.spk
        Me.spk72.Location = New System.Drawing.Point(668, 810)
        Me.spk72.Margin = New System.Windows.Forms.Padding(0)
        Me.spk72.Name = "spk72"
        Me.spk72.Size = New System.Drawing.Size(29, 31)
        Me.spk72.TabIndex = 239
        Me.spk72.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(472, 815)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(24, 16)
        Me.Label90.TabIndex = 238
        Me.Label90.Text = "72"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo71
        '
        Me.lingo71.AllowDrop = True
        Me.lingo71.Location = New System.Drawing.Point(268, 811)
        Me.lingo71.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo71.Name = "lingo71"
        Me.lingo71.Size = New System.Drawing.Size(165, 22)
        Me.lingo71.TabIndex = 234
        Me.lingo71.Text = "Full House"
        '
        'spk71
        '
        Me.spk71.Image = My.Resources.Resources.spk
        Me.spk71.Location = New System.Drawing.Point(432, 810)
        Me.spk71.Margin = New System.Windows.Forms.Padding(0)
        Me.spk71.Name = "spk71"
        Me.spk71.Size = New System.Drawing.Size(29, 31)
        Me.spk71.TabIndex = 236
        Me.spk71.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(239, 815)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(24, 16)
        Me.Label91.TabIndex = 235
        Me.Label91.Text = "71"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo70
        '
        Me.lingo70.AllowDrop = True
        Me.lingo70.Location = New System.Drawing.Point(38, 811)
        Me.lingo70.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo70.Name = "lingo70"
        Me.lingo70.Size = New System.Drawing.Size(165, 22)
        Me.lingo70.TabIndex = 231
        Me.lingo70.Text = "Full House"
        '
        'spk70
        '
        Me.spk70.Image = My.Resources.Resources.spk
        Me.spk70.Location = New System.Drawing.Point(202, 810)
        Me.spk70.Margin = New System.Windows.Forms.Padding(0)
        Me.spk70.Name = "spk70"
        Me.spk70.Size = New System.Drawing.Size(29, 31)
        Me.spk70.TabIndex = 233
        Me.spk70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk70.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(8, 815)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(24, 16)
        Me.Label92.TabIndex = 232
        Me.Label92.Text = "70"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo69
        '
        Me.lingo69.AllowDrop = True
        Me.lingo69.Location = New System.Drawing.Point(501, 778)
        Me.lingo69.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo69.Name = "lingo69"
        Me.lingo69.Size = New System.Drawing.Size(165, 22)
        Me.lingo69.TabIndex = 228
        Me.lingo69.Text = "Full House"
        '
        'spk69
        '
        Me.spk69.Image = My.Resources.Resources.spk
        Me.spk69.Location = New System.Drawing.Point(668, 775)
        Me.spk69.Margin = New System.Windows.Forms.Padding(0)
        Me.spk69.Name = "spk69"
        Me.spk69.Size = New System.Drawing.Size(29, 31)
        Me.spk69.TabIndex = 230
        Me.spk69.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Location = New System.Drawing.Point(472, 780)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(24, 16)
        Me.Label93.TabIndex = 229
        Me.Label93.Text = "69"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo68
        '
        Me.lingo68.AllowDrop = True
        Me.lingo68.Location = New System.Drawing.Point(268, 778)
        Me.lingo68.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo68.Name = "lingo68"
        Me.lingo68.Size = New System.Drawing.Size(165, 22)
        Me.lingo68.TabIndex = 225
        Me.lingo68.Text = "Full House"
        '
        'spk68
        '
        Me.spk68.Image = My.Resources.Resources.spk
        Me.spk68.Location = New System.Drawing.Point(432, 775)
        Me.spk68.Margin = New System.Windows.Forms.Padding(0)
        Me.spk68.Name = "spk68"
        Me.spk68.Size = New System.Drawing.Size(29, 31)
        Me.spk68.TabIndex = 227
        Me.spk68.UseVisualStyleBackColor = True
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Location = New System.Drawing.Point(239, 780)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(24, 16)
        Me.Label94.TabIndex = 226
        Me.Label94.Text = "68"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lingo67
        '
        Me.lingo67.AllowDrop = True
        Me.lingo67.Location = New System.Drawing.Point(38, 778)
        Me.lingo67.Margin = New System.Windows.Forms.Padding(4)
        Me.lingo67.Name = "lingo67"
        Me.lingo67.Size = New System.Drawing.Size(165, 22)
        Me.lingo67.TabIndex = 222
        Me.lingo67.Text = "Full House"
        '
        'spk67
        '
        Me.spk67.Image = My.Resources.Resources.spk
        Me.spk67.Location = New System.Drawing.Point(202, 775)
        Me.spk67.Margin = New System.Windows.Forms.Padding(0)
        Me.spk67.Name = "spk67"
        Me.spk67.Size = New System.Drawing.Size(29, 31)
        Me.spk67.TabIndex = 224
        Me.spk67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spk67.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Location = New System.Drawing.Point(8, 780)
    End Sub


End Class
