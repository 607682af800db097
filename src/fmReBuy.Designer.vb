<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmReBuy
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.saveButton = New System.Windows.Forms.Button()
        Me.canButton = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lms_tick_price = New System.Windows.Forms.TextBox()
        Me.lms_ticks_rebuy = New System.Windows.Forms.TextBox()
        Me.lms_ticks_backindraw = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tot_lms_nums = New System.Windows.Forms.Label()
        Me.lms_live_nums = New System.Windows.Forms.Label()
        Me.lms_curr_odds = New System.Windows.Forms.Label()
        Me.lms_rebuy_rrp = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(13, 9)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(527, 40)
        Me.Label7.TabIndex = 111
        Me.Label7.Text = "The Re-Buy function will permit you to add numbers back into" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the draw fo" & _
    "r a Reverse Raffle / Last Man Standing draw."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(13, 74)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 20)
        Me.Label1.TabIndex = 112
        Me.Label1.Text = "Total available numbers at the start :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(13, 110)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(179, 20)
        Me.Label2.TabIndex = 113
        Me.Label2.Text = "Numbers still LIVE :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(13, 142)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 20)
        Me.Label3.TabIndex = 114
        Me.Label3.Text = "Current Odds are :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'saveButton
        '
        Me.saveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saveButton.Location = New System.Drawing.Point(17, 493)
        Me.saveButton.Margin = New System.Windows.Forms.Padding(4)
        Me.saveButton.Name = "saveButton"
        Me.saveButton.Size = New System.Drawing.Size(240, 49)
        Me.saveButton.TabIndex = 128
        Me.saveButton.Text = "Save / Exit"
        Me.saveButton.UseVisualStyleBackColor = True
        '
        'canButton
        '
        Me.canButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.canButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.canButton.Location = New System.Drawing.Point(300, 493)
        Me.canButton.Margin = New System.Windows.Forms.Padding(4)
        Me.canButton.Name = "canButton"
        Me.canButton.Size = New System.Drawing.Size(240, 49)
        Me.canButton.TabIndex = 129
        Me.canButton.Text = "Cancel"
        Me.canButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(13, 191)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(249, 20)
        Me.Label4.TabIndex = 120
        Me.Label4.Text = "What was your ticket price ?"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(13, 267)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(247, 20)
        Me.Label5.TabIndex = 121
        Me.Label5.Text = "Calculated Re-Buy price is :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(13, 297)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(409, 60)
        Me.Label6.TabIndex = 122
        Me.Label6.Text = "(Please note as tickets are purchased the odds" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " change and" & _
    " therefore the value deminishes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Consider this when setting yo" & _
    "ur Re-Buy price.)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(13, 228)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(303, 20)
        Me.Label8.TabIndex = 123
        Me.Label8.Text = "How many tickets will you re-sell ?"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lms_tick_price
        '
        Me.lms_tick_price.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lms_tick_price.Location = New System.Drawing.Point(440, 188)
        Me.lms_tick_price.Name = "lms_tick_price"
        Me.lms_tick_price.Size = New System.Drawing.Size(100, 27)
        Me.lms_tick_price.TabIndex = 124
        '
        'lms_ticks_rebuy
        '
        Me.lms_ticks_rebuy.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lms_ticks_rebuy.Location = New System.Drawing.Point(440, 225)
        Me.lms_ticks_rebuy.Name = "lms_ticks_rebuy"
        Me.lms_ticks_rebuy.Size = New System.Drawing.Size(100, 27)
        Me.lms_ticks_rebuy.TabIndex = 125
        '
        'lms_ticks_backindraw
        '
        Me.lms_ticks_backindraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lms_ticks_backindraw.Location = New System.Drawing.Point(17, 447)
        Me.lms_ticks_backindraw.Name = "lms_ticks_backindraw"
        Me.lms_ticks_backindraw.Size = New System.Drawing.Size(523, 27)
        Me.lms_ticks_backindraw.TabIndex = 127
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(13, 401)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(522, 40)
        Me.Label9.TabIndex = 128
        Me.Label9.Text = "Enter the ticket numbers re-sold here, seperate each number" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with a comma." & _
    " (eg. 6,12,75,90)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tot_lms_nums
        '
        Me.tot_lms_nums.AutoSize = True
        Me.tot_lms_nums.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot_lms_nums.ForeColor = System.Drawing.Color.White
        Me.tot_lms_nums.Location = New System.Drawing.Point(436, 74)
        Me.tot_lms_nums.Name = "tot_lms_nums"
        Me.tot_lms_nums.Size = New System.Drawing.Size(49, 20)
        Me.tot_lms_nums.TabIndex = 129
        Me.tot_lms_nums.Text = "1000"
        Me.tot_lms_nums.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lms_live_nums
        '
        Me.lms_live_nums.AutoSize = True
        Me.lms_live_nums.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lms_live_nums.ForeColor = System.Drawing.Color.White
        Me.lms_live_nums.Location = New System.Drawing.Point(436, 110)
        Me.lms_live_nums.Name = "lms_live_nums"
        Me.lms_live_nums.Size = New System.Drawing.Size(49, 20)
        Me.lms_live_nums.TabIndex = 130
        Me.lms_live_nums.Text = "1000"
        Me.lms_live_nums.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lms_curr_odds
        '
        Me.lms_curr_odds.AutoSize = True
        Me.lms_curr_odds.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lms_curr_odds.ForeColor = System.Drawing.Color.White
        Me.lms_curr_odds.Location = New System.Drawing.Point(436, 142)
        Me.lms_curr_odds.Name = "lms_curr_odds"
        Me.lms_curr_odds.Size = New System.Drawing.Size(35, 20)
        Me.lms_curr_odds.TabIndex = 131
        Me.lms_curr_odds.Text = "0%"
        Me.lms_curr_odds.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lms_rebuy_rrp
        '
        Me.lms_rebuy_rrp.AutoSize = True
        Me.lms_rebuy_rrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lms_rebuy_rrp.ForeColor = System.Drawing.Color.White
        Me.lms_rebuy_rrp.Location = New System.Drawing.Point(436, 270)
        Me.lms_rebuy_rrp.Name = "lms_rebuy_rrp"
        Me.lms_rebuy_rrp.Size = New System.Drawing.Size(19, 20)
        Me.lms_rebuy_rrp.TabIndex = 132
        Me.lms_rebuy_rrp.Text = "0"
        Me.lms_rebuy_rrp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(267, 267)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(115, 23)
        Me.Button1.TabIndex = 133
        Me.Button1.Text = "Calculate"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'fmReBuy
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.ClientSize = New System.Drawing.Size(582, 555)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lms_rebuy_rrp)
        Me.Controls.Add(Me.lms_curr_odds)
        Me.Controls.Add(Me.lms_live_nums)
        Me.Controls.Add(Me.tot_lms_nums)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lms_ticks_backindraw)
        Me.Controls.Add(Me.lms_ticks_rebuy)
        Me.Controls.Add(Me.lms_tick_price)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.canButton)
        Me.Controls.Add(Me.saveButton)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "fmReBuy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ticket Re-Buy"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents canButton As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lms_tick_price As System.Windows.Forms.TextBox
    Friend WithEvents lms_ticks_rebuy As System.Windows.Forms.TextBox
    Friend WithEvents lms_ticks_backindraw As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tot_lms_nums As System.Windows.Forms.Label
    Friend WithEvents lms_live_nums As System.Windows.Forms.Label
    Friend WithEvents lms_curr_odds As System.Windows.Forms.Label
    Friend WithEvents lms_rebuy_rrp As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
