''' <summary>
''' The Help window opened by the main window's Help button: how to use its commands.
''' </summary>
Public Class fmHelp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextBox1 is the only control on the form and holds all of the help text.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Builds the form in code. The text box is configured and added first, and then the window
    ''' size and title are set.
    ''' </summary>
    Public Sub New()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        ' Fill docking makes the text resize with the window, so 480 by 320 is only the starting
        ' client size.
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        ' Multiline is needed for the vbCrLf breaks and the vertical scroll bar to take effect.
        ' ReadOnly blocks editing but still allows selecting text.
        Me.TextBox1.Multiline = True
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        ' Doubled quotes in the literal show the button names in quotes. Each pair of vbCrLf
        ' leaves a blank line between commands.
        Me.TextBox1.Text = "Members Draw : draws up to five different winners from the members file set in Options (one name a line). " &
            "After the countdown each place is revealed in turn. A pick past the last name shows ""Out Of Bounds"" (the Out Of Bounds percentage in Options)." & vbCrLf & vbCrLf &
            "Raffle : draws five different ticket numbers from the Raffle range in Options, with its prefix." & vbCrLf & vbCrLf &
            "Last Man Standing : shows every number of the range set in Options. Press ""Start The Draw"" to knock the numbers out one by one; " &
            "they turn red. The draw stops after the set number of draws: press ""Continue"" to go on. The last five numbers left are the places, the very last the winner. " &
            "A draw left unfinished is offered again at the next start." & vbCrLf & vbCrLf &
            "LMS Results : shows or hides the numbers drawn so far." & vbCrLf & vbCrLf &
            "Options : members file, prizes, ranges, sounds, pictures and advert." & vbCrLf & vbCrLf &
            "Exit : asks, then closes the program and drops an unfinished Last Man Standing draw."
        Me.Controls.Add(Me.TextBox1)
        Me.ClientSize = New System.Drawing.Size(480, 320)
        Me.Text = "Help"
    End Sub
End Class
