' Runs the form's draw reveal and its scrolling banner. On load it caches the golfer frames and
' the board, chooses background, card and sponsor pictures from settings files or built-in
' resources, and builds the banner text. Timer3 counts down on the board in PictureBox3 and hands
' over to Timer2 at 1. Timer2 selects golfer frames 1 to 21 and, on frame 22, draws the current
' place's name on the board before passing to the one-shot Timer4. Timer4 shows that place's
' label, lowers seqDraw and restarts Timer2 until the last place is out. The shared counters
' seqGolfer and seqDraw carry state between these timers, and the reverse-order branches read
' xPrizes, which readOptions sets.
Imports System.IO

Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Banner text that Timer1 rotates; on load it is the advert file's text plus a fixed trailing
    ''' message, while readAdvert replaces it with the file's text alone.
    ''' </summary>
    Friend txtAdvert As String
    ''' <summary>
    ''' Character count of txtAdvert, kept in step with it so Timer1 knows when to wrap.
    ''' </summary>
    Private lenAdvert As Integer
    ''' <summary>
    ''' 1-based start position of the banner, matching Mid's 1-based indexing; it stays between 1
    ''' and lenAdvert, or at 1 when the text is empty.
    ''' </summary>
    Private startAdvert As Integer

    ''' <summary>
    ''' Prize names read from settings by readOptions and shown in Label13 to Label17.
    ''' </summary>
    Private firstPrize As String
    Private secondPrize As String
    Private thirdPrize As String
    Private fourthPrize As String
    Private fifthPrize As String

    Private theme As String

    ''' <summary>
    ''' Set by readOptions: verbalCountdown makes Timer3 speak each number, and verbalWinners makes
    ''' Timer2 speak the place announcement once the board frame has been shown.
    ''' </summary>
    Private verbalCountdown As Boolean
    Private verbalWinners As Boolean

    Private lmsDraws As Integer

    ''' <summary>
    ''' Set by Button5 before Timer5 starts: 1 for a new run, or one less than the saved
    ''' recover_seqLMS when resuming.
    ''' </summary>
    Private seqLMS As Integer

    ''' <summary>
    ''' Golfer animation frames 1 to 21, picked by seqGolfer in Timer2; bmp22 holds the board on
    ''' which countdown numbers and winner names are drawn.
    ''' </summary>
    Private bmp1 As Image
    Private bmp2 As Image
    Private bmp3 As Image
    Private bmp4 As Image
    Private bmp5 As Image
    Private bmp6 As Image
    Private bmp7 As Image
    Private bmp8 As Image
    Private bmp9 As Image
    Private bmp10 As Image
    Private bmp11 As Image
    Private bmp12 As Image
    Private bmp13 As Image
    Private bmp14 As Image
    Private bmp15 As Image
    Private bmp16 As Image
    Private bmp17 As Image
    Private bmp18 As Image
    Private bmp19 As Image
    Private bmp20 As Image
    Private bmp21 As Image
    Private bmp22 As Image

    ''' <summary>
    ''' fnt (100 pt) draws countdown numbers and, unless isMD is set, winner names; fnt2 (36 pt)
    ''' draws winner names when isMD is set.
    ''' </summary>
    Private fnt As Font
    Private fnt2 As Font
    ''' <summary>
    ''' Board bounds taken from bmp22 in fmOpen; it sizes img and each blank bitmap made in Timer2,
    ''' and is the layout box for centred text.
    ''' </summary>
    Private rect As Rectangle
    ''' <summary>
    ''' Countdown canvas reused by every Timer3 tick through imagegraphics and shown in PictureBox3.
    ''' </summary>
    Private img As Image
    Private imagegraphics As Graphics
    ''' <summary>
    ''' Shared StringFormat; Timer2 and Timer3 both set it to centre text both ways before drawing.
    ''' </summary>
    Private format As StringFormat

    ''' <summary>
    ''' Number of places to draw, copied from seqDraw at the end of readOptions. It stays fixed
    ''' while Timer4 lowers seqDraw, so the reverse-order branches can tell which reveal comes
    ''' first.
    ''' </summary>
    Private xPrizes As Integer

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Advances the golfer animation one frame per tick, using seqGolfer as the frame number.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

        ' The form's Graphics is used only so the blank bitmap gets the form's resolution, and is
        ' disposed at once. freshImage keeps a reference to that blank bitmap even after newImage
        ' is pointed at a resource frame.
        Dim gr As Graphics = CreateGraphics()
        Dim newImage As Image = New Bitmap(rect.Width, rect.Height, gr)
        gr.Dispose()
        Dim freshImage As Image = newImage
        ' imagegraphicstemp stays bound to the blank bitmap, so only frame 22 draws on it; for
        ' frames 1 to 21 newImage is swapped for a cached resource and the blank bitmap is left
        ' untouched.
        Dim imagegraphicstemp As Graphics = Graphics.FromImage(newImage)
        Dim voice As String = " "

        If (seqGolfer = 1) Then
            newImage = bmp1
        ElseIf (seqGolfer = 2) Then
            newImage = bmp2
        ElseIf (seqGolfer = 3) Then
            newImage = bmp3
        ElseIf (seqGolfer = 4) Then
            newImage = bmp4
        ElseIf (seqGolfer = 5) Then
            newImage = bmp5
        ElseIf (seqGolfer = 6) Then
            newImage = bmp6
        ElseIf (seqGolfer = 7) Then
            newImage = bmp7
        ElseIf (seqGolfer = 8) Then
            newImage = bmp8
        ElseIf (seqGolfer = 9) Then
            newImage = bmp9
            ' Only frame 9 plays the swing sound, so it sounds once per animation run.
            If (verbalSounds) Then
                My.Computer.Audio.Play(My.Resources.golf_swing, AudioPlayMode.Background)
            End If
        ElseIf (seqGolfer = 10) Then
            newImage = bmp10
        ElseIf (seqGolfer = 11) Then
            newImage = bmp11
        ElseIf (seqGolfer = 12) Then
            newImage = bmp12
        ElseIf (seqGolfer = 13) Then
            newImage = bmp13
        ElseIf (seqGolfer = 14) Then
            newImage = bmp14
        ElseIf (seqGolfer = 15) Then
            newImage = bmp15
        ElseIf (seqGolfer = 16) Then
            newImage = bmp16
        ElseIf (seqGolfer = 17) Then
            newImage = bmp17
        ElseIf (seqGolfer = 18) Then
            newImage = bmp18
        ElseIf (seqGolfer = 19) Then
            newImage = bmp19
        ElseIf (seqGolfer = 20) Then
            newImage = bmp20
        ElseIf (seqGolfer = 21) Then
            newImage = bmp21
        ElseIf (seqGolfer = 22) Then
            ' Frame 22 is the reveal: the board is drawn into the blank bitmap and the name for
            ' the current seqDraw is centred on it in green. seqDraw is not changed here; Timer4
            ' lowers it after showing the matching label, so board and label refer to the same
            ' place.
            format.Alignment = StringAlignment.Center
            format.LineAlignment = StringAlignment.Center
            imagegraphicstemp.DrawImage(bmp22, rect)

            ' Reverse order, used only outside LMS draws, announces the winner first: seqDraw
            ' starts at xPrizes, so the first reveal maps to Label8 and seqDraw 1 to the last
            ' place. Example with xPrizes = 3: seqDraw 3 shows Label8, 2 shows Label9, 1 shows
            ' Label10.
            If (Not (isLMS)) And (My.Settings.reverse) Then
                If (xPrizes = 5) Then
                    If (seqDraw = 5) Then
                        If (isMD) Then
                            imagegraphicstemp.DrawString(Label8.Text, fnt2, Brushes.Green, rect, format)
                        Else
                            imagegraphicstemp.DrawString(Label8.Text, fnt, Brushes.Green, rect, format)
                        End If

                        voice = "And the winner is, , " & (Label8.Text)
                    ElseIf seqDraw = 4 Then
                        If (isMD) Then
                            imagegraphicstemp.DrawString(Label9.Text, fnt2, Brushes.Green, rect, format)
                        Else
                            imagegraphicstemp.DrawString(Label9.Text, fnt, Brushes.Green, rect, format)
                        End If
                        voice = "Second place goes to, , " & (Label9.Text)
                    ElseIf seqDraw = 3 Then
                        If (isMD) Then
                            imagegraphicstemp.DrawString(Label10.Text, fnt2, Brushes.Green, rect, format)
                        Else
                            imagegraphicstemp.DrawString(Label10.Text, fnt, Brushes.Green, rect, format)
                        End If
                        voice = "Third place goes to, , " & (Label10.Text)
                    ElseIf seqDraw = 2 Then
                        If (isMD) Then
                            imagegraphicstemp.DrawString(Label11.Text, fnt2, Brushes.Green, rect, format)
                        Else
                            imagegraphicstemp.DrawString(Label11.Text, fnt, Brushes.Green, rect, format)
                        End If
                        voice = "Fourth place goes to, , " & (Label11.Text)
                    ElseIf seqDraw = 1 Then
                        If (isMD) Then
                            imagegraphicstemp.DrawString(Label12.Text, fnt2, Brushes.Green, rect, format)
                        Else
                            imagegraphicstemp.DrawString(Label12.Text, fnt, Brushes.Green, rect, format)
                        End If
                        voice = "Fifth place goes to, , " & (Label12.Text)
                        ' The final reveal of a draw re-enables the controls through buttons_On;
                        ' in each branch this happens only when seqDraw is 1.
                        buttons_On()
                    End If

                ElseIf (xPrizes = 4) Then
                    If (seqDraw = 4) Then
                        If (isMD) Then
                            imagegraphicstemp.DrawString(Label8.Text, fnt2, Brushes.Green, rect, format)
                        Else
                            imagegraphicstemp.DrawString(Label8.Text, fnt, Brushes.Green, rect, format)
                        End If
                        voice = "And the winner is, , " & (Label8.Text)
                    ElseIf seqDraw = 3 Then
                        If (isMD) Then
                            imagegraphicstemp.DrawString(Label9.Text, fnt2, Brushes.Green, rect, format)
                        Else
                            imagegraphicstemp.DrawString(Label9.Text, fnt, Brushes.Green, rect, format)
                        End If
                        voice = "Second place goes to, , " & (Label9.Text)
                    ElseIf seqDraw = 2 Then
                        If (isMD) Then
                            imagegraphicstemp.DrawString(Label10.Text, fnt2, Brushes.Green, rect, format)
                        Else
                            imagegraphicstemp.DrawString(Label10.Text, fnt, Brushes.Green, rect, format)
                        End If
                        voice = "Third place goes to, , " & (Label10.Text)
                    ElseIf seqDraw = 1 Then
                        If (isMD) Then
                            imagegraphicstemp.DrawString(Label11.Text, fnt2, Brushes.Green, rect, format)
                        Else
                            imagegraphicstemp.DrawString(Label11.Text, fnt, Brushes.Green, rect, format)
                        End If
                        voice = "Fourth place goes to, , " & (Label11.Text)
                        buttons_On()
                    End If

                ElseIf (xPrizes = 3) Then
                    If (seqDraw = 3) Then
                        If (isMD) Then
                            imagegraphicstemp.DrawString(Label8.Text, fnt2, Brushes.Green, rect, format)
                        Else
                            imagegraphicstemp.DrawString(Label8.Text, fnt, Brushes.Green, rect, format)
                        End If
                        voice = "And the winner is, , " & (Label8.Text)
                    ElseIf seqDraw = 2 Then
                        If (isMD) Then
                            imagegraphicstemp.DrawString(Label9.Text, fnt2, Brushes.Green, rect, format)
                        Else
                            imagegraphicstemp.DrawString(Label9.Text, fnt, Brushes.Green, rect, format)
                        End If
                        voice = "Second place goes to, , " & (Label9.Text)
                    ElseIf seqDraw = 1 Then
                        If (isMD) Then
                            imagegraphicstemp.DrawString(Label10.Text, fnt2, Brushes.Green, rect, format)
                        Else
                            imagegraphicstemp.DrawString(Label10.Text, fnt, Brushes.Green, rect, format)
                        End If
                        voice = "Thirsd place goes to, , " & (Label10.Text)
                        buttons_On()
                    End If

                ElseIf (xPrizes = 2) Then
                    If (seqDraw = 2) Then
                        If (isMD) Then
                            imagegraphicstemp.DrawString(Label8.Text, fnt2, Brushes.Green, rect, format)
                        Else
                            imagegraphicstemp.DrawString(Label8.Text, fnt, Brushes.Green, rect, format)
                        End If
                        voice = "And the winner is, , " & (Label8.Text)
                    ElseIf seqDraw = 1 Then
                        If (isMD) Then
                            imagegraphicstemp.DrawString(Label9.Text, fnt2, Brushes.Green, rect, format)
                        Else
                            imagegraphicstemp.DrawString(Label9.Text, fnt, Brushes.Green, rect, format)
                        End If
                        voice = "Second place goes to, , " & (Label9.Text)
                        buttons_On()
                    End If

                ElseIf (xPrizes = 1) Then
                    If (seqDraw = 1) Then
                        If (isMD) Then
                            imagegraphicstemp.DrawString(Label8.Text, fnt2, Brushes.Green, rect, format)
                        Else
                            imagegraphicstemp.DrawString(Label8.Text, fnt, Brushes.Green, rect, format)
                        End If
                        voice = "And the winner is, , " & (Label8.Text)
                        buttons_On()
                    End If

                End If
            Else
                ' Normal order counts up to the winner: Label8 to Label12 hold places 1 to 5 and
                ' seqDraw picks the place directly. With 3 prizes seqDraw starts at 3, so Label10
                ' is shown first and Label8, the winner, last at seqDraw 1.
                If (seqDraw = 5) Then
                    If (isMD) Then
                        imagegraphicstemp.DrawString(Label12.Text, fnt2, Brushes.Green, rect, format)
                    Else
                        imagegraphicstemp.DrawString(Label12.Text, fnt, Brushes.Green, rect, format)
                    End If

                    voice = "Fifth place goes to, , " & (Label12.Text)
                ElseIf seqDraw = 4 Then
                    If (isMD) Then
                        imagegraphicstemp.DrawString(Label11.Text, fnt2, Brushes.Green, rect, format)
                    Else
                        imagegraphicstemp.DrawString(Label11.Text, fnt, Brushes.Green, rect, format)
                    End If
                    voice = "Fourth place goes to, , " & (Label11.Text)
                ElseIf seqDraw = 3 Then
                    If (isMD) Then
                        imagegraphicstemp.DrawString(Label10.Text, fnt2, Brushes.Green, rect, format)
                    Else
                        imagegraphicstemp.DrawString(Label10.Text, fnt, Brushes.Green, rect, format)
                    End If
                    voice = "third place goes to, , " & (Label10.Text)
                ElseIf seqDraw = 2 Then
                    If (isMD) Then
                        imagegraphicstemp.DrawString(Label9.Text, fnt2, Brushes.Green, rect, format)
                    Else
                        imagegraphicstemp.DrawString(Label9.Text, fnt, Brushes.Green, rect, format)
                    End If
                    voice = "second place goes to, , " & (Label9.Text)
                ElseIf seqDraw = 1 Then
                    If (isMD) Then
                        imagegraphicstemp.DrawString(Label8.Text, fnt2, Brushes.Green, rect, format)
                    Else
                        imagegraphicstemp.DrawString(Label8.Text, fnt, Brushes.Green, rect, format)
                    End If
                    voice = "And the winner is, , " & (Label8.Text)
                    buttons_On()
                End If
            End If

            ' Hands over to the one-shot Timer4 and resets the frame counter; the increment below
            ' turns the 0 into 1, so the next Timer2 run starts again at bmp1.
            Timer2.Enabled = False
            Timer4.Enabled = True
            seqGolfer = 0
        End If
        seqGolfer += 1

        imagegraphicstemp.Dispose()
        ' newImage is the resource frame for frames 1 to 21 and the same object as freshImage on
        ' frame 22.
        showFrame(newImage, freshImage)

        'deal with SAPI
        If (seqGolfer = 1) And (verbalWinners) Then
            With SAPI
                .Volume = 100       '0 To 100
                .Rate = -3        '-10 To 10
                .Speak(voice, 1)
            End With
        End If

    End Sub


    ''' <summary>
    ''' Counts down on the board, one number per tick, using seqGolfer as the counter.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick

        format.Alignment = StringAlignment.Center
        format.LineAlignment = StringAlignment.Center
        ' Redrawing the whole board first covers the previous number in the shared img before the
        ' new one is written.
        imagegraphics.DrawImage(bmp22, rect)
        imagegraphics.DrawString((seqGolfer.ToString), fnt, Brushes.Red, rect, format)
        ' The same img object is assigned on every tick, so Refresh is what forces the new number
        ' onto the screen.
        PictureBox3.Image = img
        PictureBox3.Refresh()

        'sapi.voice
        If (verbalCountdown) Then
            With SAPI
                .Volume = 100       '0 To 100
                .Rate = -3        '-10 To 10
                .Speak(seqGolfer, 1)
            End With
        End If

        ' The count stops at 1, not 0, so Timer2 starts with seqGolfer = 1, its first frame.
        ' Example: starting at 3, the ticks show 3, 2 and 1, and the third tick starts Timer2.
        If (seqGolfer = 1) Then
            Timer2.Enabled = True
            Timer3.Enabled = False
        Else
            seqGolfer -= 1
        End If

    End Sub


    ''' <summary>
    ''' Prepares the form on load: caches images and drawing tools, picks pictures and banner text
    ''' from settings, and offers to resume an unfinished Last Man Standing draw.
    ''' </summary>
    Private Sub fmOpen(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The golfer frames, the board and the drawing tools that the timers use.
        bmp1 = My.Resources.golfer1
        bmp2 = My.Resources.golfer2
        bmp3 = My.Resources.golfer3
        bmp4 = My.Resources.golfer4
        bmp5 = My.Resources.golfer5
        bmp6 = My.Resources.golfer6
        bmp7 = My.Resources.golfer7
        bmp8 = My.Resources.golfer8
        bmp9 = My.Resources.golfer9
        bmp10 = My.Resources.golfer10
        bmp11 = My.Resources.golfer11
        bmp12 = My.Resources.golfer12
        bmp13 = My.Resources.golfer13
        bmp14 = My.Resources.golfer14
        bmp15 = My.Resources.golfer15
        bmp16 = My.Resources.golfer16
        bmp17 = My.Resources.golfer17
        bmp18 = My.Resources.golfer18
        bmp19 = My.Resources.golfer19
        bmp20 = My.Resources.golfer20
        bmp21 = My.Resources.golfer21
        bmp22 = My.Resources.board
        ' rect and img take the board's size, so countdown and reveal frames match bmp22 pixel for
        ' pixel.
        rect = New Rectangle(0, 0, bmp22.Width, bmp22.Height)
        img = New Bitmap(rect.Width, rect.Height)
        imagegraphics = Graphics.FromImage(img)
        fnt = New Font("Arial", 100, FontStyle.Bold)
        fnt2 = New Font("Arial", 36, FontStyle.Bold)
        format = New StringFormat()
        '10 June 2013
        'File check back ground
        If File.Exists(My.Settings.back_image) Then
            Me.BackgroundImage = Image.FromFile(My.Settings.back_image)
        Else
            Me.BackgroundImage = My.Resources.background
        End If

        ' With REGKEY set, the banner comes from the advert file when it exists and the three
        ' picture boxes from their configured files, each with a built-in fallback; without it
        ' every picture is built-in and the banner is the fixed message only.
        If (My.Settings.REGKEY) Then
            If File.Exists(My.Settings.advert_file) Then
                txtAdvert = My.Computer.FileSystem.ReadAllText(My.Settings.advert_file)
            End If
            ' txtAdvert starts as Nothing, and VB's & treats Nothing as an empty string, so
            ' without an advert file the fixed trailing text is the whole banner.
            txtAdvert = txtAdvert & " .... to get a copy of CLUB RAFFLE visit www.raffle-software.example ...."
            If File.Exists(My.Settings.card_image) Then
                ' ImageLocation makes the PictureBox load the file from its path, while built-in
                ' fallbacks are assigned directly as Image objects.
                PictureBox2.ImageLocation = My.Settings.card_image
            Else
                PictureBox2.Image = My.Resources.Generic_Card
            End If
            If File.Exists(My.Settings.sponsor_image) Then
                PictureBox3.ImageLocation = My.Settings.sponsor_image
            Else
                PictureBox3.Image = My.Resources.Generic_Sponsor
            End If
            If File.Exists(My.Settings.bus_card1) Then
                PictureBox1.ImageLocation = My.Settings.bus_card1
            Else
                PictureBox1.Image = My.Resources.Generic_Card
            End If
        Else
            txtAdvert = txtAdvert & " .... register CLUB RAFFLE to gain access to change this banner to promote your sponsors .... to get a copy of CLUB RAFFLE visit www.raffle-software.example ...."
            PictureBox1.Image = My.Resources.Generic_Card
            PictureBox2.Image = My.Resources.Generic_Card
            PictureBox3.Image = My.Resources.Generic_Sponsor
        End If

        ' Stores the finished banner, trailing message included, in settings; the Save at the end
        ' persists it.
        My.Settings.advert_text = txtAdvert
        lenAdvert = Len(txtAdvert)
        startAdvert = 1

        ' A set recover flag means an earlier Last Man Standing draw did not finish. No clears the
        ' flag; Yes clicks Button2 in code so its handler takes over, with the flag left set.
        If (My.Settings.recover) Then
            Dim resp As MsgBoxResult = MsgBox("It looks like the previous Last Man Standing draw do not finish. Would you like to continue the draw ?", MsgBoxStyle.YesNo, "Recovery Mode")
            If resp = vbNo Then
                My.Settings.recover = False
            Else
                Button2.PerformClick()
            End If
        End If

        ' One write persists both advert_text and a recover flag cleared above.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Reads the advert file into the banner and restarts it at its first character.
    ''' </summary>
    Friend Sub readAdvert()
        ' ReadAllText throws when the file does not exist, so the advert file must be present.
        ' Unlike fmOpen, no trailing message is appended and My.Settings.advert_text is not
        ' updated.
        txtAdvert = My.Computer.FileSystem.ReadAllText(My.Settings.advert_file)
        lenAdvert = Len(txtAdvert)
        ' Restarting at 1 keeps startAdvert within the new text's length.
        startAdvert = 1
    End Sub

    ''' <summary>
    ''' Scrolls the advert through the banner one character a tick, from startAdvert, and starts it
    ''' again after its last character.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Rotates the text so it begins at startAdvert and the skipped head wraps to the end.
        ' Example: for "ABCD" with startAdvert = 2 the label shows "BCDA"; at 1 the second Mid
        ' takes 0 characters and the text shows unchanged.
        Label1.Text = Mid(txtAdvert, startAdvert) & Mid(txtAdvert, 1, startAdvert - 1)
        startAdvert += 1
        ' With an empty banner lenAdvert is 0, so this resets startAdvert to 1 on every tick.
        If startAdvert > lenAdvert Then startAdvert = 1
    End Sub

    ''' <summary>
    ''' Runs once per reveal: shows the label whose name Timer2 just drew, restarts Timer2 for the
    ''' next place or ends the draw, then lowers seqDraw and stops itself.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick

        ' The label chosen for each seqDraw mirrors Timer2's frame-22 mapping: in reverse order
        ' seqDraw = xPrizes shows Label8 first, in normal order seqDraw picks Label8 to Label12
        ' directly.
        If My.Settings.reverse Then
            'reverse
            If (xPrizes = 5) Then
                If (seqDraw = 5) Then
                    Label8.Visible = True
                    Timer2.Enabled = True
                ElseIf seqDraw = 4 Then
                    Label9.Visible = True
                    Timer2.Enabled = True
                ElseIf seqDraw = 3 Then
                    Label10.Visible = True
                    Timer2.Enabled = True
                ElseIf seqDraw = 2 Then
                    Label11.Visible = True
                    Timer2.Enabled = True
                ElseIf seqDraw = 1 Then
                    ' seqDraw 1 is the last place, so Timer2 is not restarted and PictureBox3,
                    ' which Timer3 used for the countdown, goes back to the sponsor file or the
                    ' built-in sponsor image.
                    Label12.Visible = True
                    If File.Exists(My.Settings.sponsor_image) Then
                        PictureBox3.ImageLocation = My.Settings.sponsor_image
                    Else
                        PictureBox3.Image = My.Resources.Generic_Sponsor
                    End If
                End If

            ElseIf (xPrizes = 4) Then
                If (seqDraw = 4) Then
                    Label8.Visible = True
                    Timer2.Enabled = True
                ElseIf seqDraw = 3 Then
                    Label9.Visible = True
                    Timer2.Enabled = True
                ElseIf seqDraw = 2 Then
                    Label10.Visible = True
                    Timer2.Enabled = True
                ElseIf seqDraw = 1 Then
                    Label11.Visible = True
                    If File.Exists(My.Settings.sponsor_image) Then
                        PictureBox3.ImageLocation = My.Settings.sponsor_image
                    Else
                        PictureBox3.Image = My.Resources.Generic_Sponsor
                    End If
                End If

            ElseIf (xPrizes = 3) Then
                If (seqDraw = 3) Then
                    Label8.Visible = True
                    Timer2.Enabled = True
                ElseIf seqDraw = 2 Then
                    Label9.Visible = True
                    Timer2.Enabled = True
                ElseIf seqDraw = 1 Then
                    Label10.Visible = True
                    If File.Exists(My.Settings.sponsor_image) Then
                        PictureBox3.ImageLocation = My.Settings.sponsor_image
                    Else
                        PictureBox3.Image = My.Resources.Generic_Sponsor
                    End If
                End If

            ElseIf (xPrizes = 2) Then
                If (seqDraw = 2) Then
                    Label8.Visible = True
                    Timer2.Enabled = True
                ElseIf seqDraw = 1 Then
                    Label9.Visible = True
                    If File.Exists(My.Settings.sponsor_image) Then
                        PictureBox3.ImageLocation = My.Settings.sponsor_image
                    Else
                        PictureBox3.Image = My.Resources.Generic_Sponsor
                    End If
                End If

            ElseIf (xPrizes = 1) Then
                If (seqDraw = 1) Then
                    Label8.Visible = True
                    If File.Exists(My.Settings.sponsor_image) Then
                        PictureBox3.ImageLocation = My.Settings.sponsor_image
                    Else
                        PictureBox3.Image = My.Resources.Generic_Sponsor
                    End If
                End If
            End If

        Else
            'normal class
            If (seqDraw = 5) Then
                Label12.Visible = True
                Timer2.Enabled = True
            ElseIf seqDraw = 4 Then
                Label11.Visible = True
                Timer2.Enabled = True
            ElseIf seqDraw = 3 Then
                Label10.Visible = True
                Timer2.Enabled = True
            ElseIf seqDraw = 2 Then
                Label9.Visible = True
                Timer2.Enabled = True
            ElseIf seqDraw = 1 Then
                Label8.Visible = True
                If File.Exists(My.Settings.sponsor_image) Then
                    PictureBox3.ImageLocation = My.Settings.sponsor_image
                Else
                    PictureBox3.Image = My.Resources.Generic_Sponsor
                End If
            End If
        End If

        ' Lowering seqDraw only after the label is shown keeps Timer2's next board on the next
        ' place. Example: in normal order seqDraw 2 shows Label9, restarts Timer2 and leaves 1, so
        ' the next board names Label8, the winner.
        seqDraw -= 1
        ' Disabling here makes Timer4 fire once per reveal; Timer2's frame 22 enables it again.
        Timer4.Enabled = False
    End Sub

    ''' <summary>
    ''' Loads draw options from settings into the shared fields and the prize and LMS labels.
    ''' </summary>
    Private Sub readOptions()
        membersFile = My.Settings.orig_members_file
        firstPrize = My.Settings.orig_first_prize
        secondPrize = My.Settings.orig_second_prize
        thirdPrize = My.Settings.orig_third_prize
        fourthPrize = My.Settings.orig_fourth_prize
        fifthPrize = My.Settings.orig_fifth_prize
        outOfBounds = My.Settings.out_of_bounds
        rafflePrefix = My.Settings.rd_pre_1
        raffleStart = My.Settings.rd_start_1
        raffleLast = My.Settings.rd_last_1
        lmsLast = My.Settings.lms_last
        lmsStart = My.Settings.lms_start


        lmsPrefix = My.Settings.lms_prefix
        theme = My.Settings.orig_theme

        lmsDraws = My.Settings.lms_draws
        countdown = My.Settings.countdown

        ' Each of drawFirst to drawFifth that is off lowers seqDraw by one, so seqDraw must hold 5
        ' on entry. With drawSecond and drawFifth off, 5 - 2 = 3 prizes. Only the count matters: the
        ' labels used always start at Label8.
        drawFirst = My.Settings.orig_draw_first
        If Not drawFirst Then
            seqDraw -= 1
        End If

        drawSecond = My.Settings.orig_draw_second
        If Not drawSecond Then
            seqDraw -= 1
        End If

        drawThird = My.Settings.orig_draw_third
        If Not drawThird Then
            seqDraw -= 1
        End If

        drawFourth = My.Settings.orig_draw_fourth
        If Not drawFourth Then
            seqDraw -= 1
        End If

        drawFifth = My.Settings.orig_draw_fifth
        If Not drawFifth Then
            seqDraw -= 1
        End If

        verbalCountdown = My.Settings.verbal_countdown
        verbalWinners = My.Settings.verbal_winners
        verbalSounds = My.Settings.verbal_sounds

        ' Prize names are shown for all five places, even those whose draw flag is off.
        Label13.Text = firstPrize
        Label14.Text = secondPrize
        Label15.Text = thirdPrize
        Label16.Text = fourthPrize
        Label17.Text = fifthPrize
        Label218.Text = "Last Man Standing Draw : " & lmsPrefix
        ' Keeps the number of places to draw after the decrements above; Timer4 later lowers
        ' seqDraw but never this copy.
        xPrizes = seqDraw

    End Sub

    ''' <summary>
    ''' Starts Timer5 at golfer frame 1, with seqLMS set for either a fresh run or a recovered one.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        ' recoverLMS is cleared once used, so only the first start after recovery takes the saved
        ' recover_seqLMS; later starts begin at 1.
        If (recoverLMS) Then
            seqLMS = My.Settings.recover_seqLMS - 1
            recoverLMS = False
        Else
            seqLMS = 1
        End If

        seqGolfer = 1
        ' Timer5 ticks arrive on this UI thread, so none can run before Interval is set; the first
        ' comes after 300 ms.
        Timer5.Enabled = True
        Timer5.Interval = 300
        ' Hiding the button keeps it from being clicked again and resetting seqLMS and seqGolfer
        ' while it stays hidden.
        Button5.Visible = False
        PictureBox3.Refresh()
    End Sub


End Class
