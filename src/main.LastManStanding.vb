' Animates a golfer for each elimination draw and then reveals the drawn number, repeating until a
' pause point or the winner. Timer5 steps seqGolfer through frames 1 to 21, and frame 22 reads the
' next number from rlms, logs it and announces it. Each frame goes through showFrame, which
' decides when the tick's canvas bitmap is disposed. Timer6 restores the sponsor picture once, and
' seqStart and seqLMS are saved to settings after every draw.
Imports System.IO

Partial Public Class main
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer6 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Canvas of the last result frame still shown in PictureBox3; it is kept alive until the next
    ''' frame replaces it.
    ''' </summary>
    Private lastCanvas As Image


#Region "Timers"

    ''' <summary>
    ''' A fresh canvas is made each tick, but frames 1 to 21 swap in a shared bitmap instead, so
    ''' only frame 22 draws on the canvas itself.
    ''' </summary>
    Private Sub Timer5_Tick(sender As System.Object, e As System.EventArgs) Handles Timer5.Tick

        Dim g As Graphics = CreateGraphics
        Dim bmp As Image = New Bitmap(rect.Width, rect.Height, g)
        g.Dispose()
        Dim gfx As Graphics = Graphics.FromImage(bmp)
        Dim canvas As Image = bmp

        Dim msg As String = " "

        If (seqGolfer = 1) Then
            ' Frame 1 restores the fast animation rate after frame 22 stretched the interval to
            ' three seconds.
            Timer5.Interval = 300
            bmp = bmp1

        ElseIf (seqGolfer = 2) Then
            bmp = bmp2

        ElseIf (seqGolfer = 3) Then
            bmp = bmp3

        ElseIf (seqGolfer = 4) Then
            bmp = bmp4

        ElseIf (seqGolfer = 5) Then
            bmp = bmp5

        ElseIf (seqGolfer = 6) Then
            bmp = bmp6

        ElseIf (seqGolfer = 7) Then
            bmp = bmp7

        ElseIf (seqGolfer = 8) Then
            bmp = bmp8

        ElseIf (seqGolfer = 9) Then
            bmp = bmp9
            If verbalSounds Then My.Computer.Audio.Play(My.Resources.golf_swing, AudioPlayMode.Background)

        ElseIf (seqGolfer = 10) Then
            bmp = bmp10

        ElseIf (seqGolfer = 11) Then
            bmp = bmp11

        ElseIf (seqGolfer = 12) Then
            bmp = bmp12

        ElseIf (seqGolfer = 13) Then
            bmp = bmp13

        ElseIf (seqGolfer = 14) Then
            bmp = bmp14

        ElseIf (seqGolfer = 15) Then
            bmp = bmp15

        ElseIf (seqGolfer = 16) Then
            bmp = bmp16

        ElseIf (seqGolfer = 17) Then
            bmp = bmp17

        ElseIf (seqGolfer = 18) Then
            bmp = bmp18

        ElseIf (seqGolfer = 19) Then
            bmp = bmp19

        ElseIf (seqGolfer = 20) Then
            bmp = bmp20

        ElseIf (seqGolfer = 21) Then
            bmp = bmp21

        ElseIf (seqGolfer = 22) Then

            ' Holds the result on screen for three seconds before the next animation starts.
            Timer5.Interval = 3000
            format.Alignment = StringAlignment.Center
            format.LineAlignment = StringAlignment.Center
            gfx.DrawImage(bmp22, rect)
            Dim numb As Integer = rlms(seqStart)
            ' Pads to three digits, so 7 becomes "007".
            killOne = numb.ToString("000")

            With TextBox1
                .Text = .Text & (seqStart + 1).ToString & " :  " & killOne & Environment.NewLine
            End With

            msg = killOne & ". is out"
            pickOne(FlowLayoutPanel2)
            gfx.DrawString(killOne, fnt, Brushes.Green, rect, format)

            ' Set to 0 so the increment below makes it 1; the next tick then starts the animation
            ' at frame 1, and the speech check below fires for this result.
            seqGolfer = 0
            ' Checked before the place checks, so a pause can fall on a place draw; in that case
            ' both apply.
            If seqLMS = lmsDraws Then
                Timer5.Enabled = False
                Button5.Text = "Continue"
                Button5.Visible = True
                Timer6.Enabled = True ' restore sponsor

            End If

            ' Places count back from seqEnd; with seqEnd = 10, seqStart 6 gives fifth place and 10
            ' gives the winner. Fifth to second are announced only when their draw flag is set.
            If seqStart = (seqEnd - 4) Then
                If drawFifth Then
                    Label12.Visible = True
                    msg = "Fifth place goes to, , " & killOne
                End If

            ElseIf seqStart = (seqEnd - 3) Then
                If drawFourth Then
                    msg = "Fourth place goes to, , " & killOne
                    Label11.Visible = True
                End If

            ElseIf seqStart = (seqEnd - 2) Then
                If drawThird Then
                    Label10.Visible = True
                    msg = "third place goes to, , " & killOne
                End If

            ElseIf seqStart = (seqEnd - 1) Then
                If drawSecond Then
                    Label9.Visible = True
                    msg = "second place goes to, , " & killOne
                End If

            ElseIf seqStart = seqEnd Then
                Label8.Visible = True
                msg = "And the winner is, , " & killOne
                buttons_On()
                Timer5.Enabled = False
                Button5.Visible = False
                Timer6.Enabled = True ' restore sponsor
            End If

            seqStart += 1
            seqLMS += 1
            ' Saved after every draw so the counters persist in application settings.
            My.Settings.recover_seqStart = seqStart
            My.Settings.recover_seqLMS = seqLMS
            My.Settings.Save()

        End If

        seqGolfer += 1

        gfx.Dispose()
        showFrame(bmp, canvas)

        ' Runs only on the tick that handled frame 22, since only that path leaves seqGolfer at 1
        ' here.
        If (seqGolfer = 1) And verbalWinners Then
            With SAPI
                .Volume = 100
                .Rate = -3
                .Speak(msg, 1)
            End With
        End If

    End Sub

    ''' <summary>
    ''' Acts once per enable and then turns itself off. It uses the configured sponsor file when it
    ''' exists, or else the built-in image.
    ''' </summary>
    Private Sub Timer6_Tick(sender As System.Object, e As System.EventArgs) Handles Timer6.Tick
        If File.Exists(My.Settings.sponsor_image) Then
            PictureBox3.ImageLocation = My.Settings.sponsor_image
        Else
            PictureBox3.Image = My.Resources.Generic_Sponsor
        End If

        Timer6.Enabled = False
    End Sub

    ''' <summary>
    ''' Shows a golfer frame in PictureBox3 for Timer2 and Timer5. The canvas made for the tick is
    ''' released at once when a shared frame is shown, and otherwise when the next frame replaces it.
    ''' </summary>
    Private Sub showFrame(ByVal frame As Image, ByVal canvas As Image)
        If frame IsNot canvas Then canvas.Dispose()
        PictureBox3.Image = frame
        PictureBox3.Refresh()
        ' The old canvas is disposed only after PictureBox3 holds the new image, so the control
        ' never shows a disposed bitmap.
        If lastCanvas IsNot Nothing Then lastCanvas.Dispose()
        lastCanvas = If(frame Is canvas, canvas, Nothing)
    End Sub

#End Region

#Region "LMS"

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        fmHelp.Show()
    End Sub

    ''' <summary>
    ''' Shows or hides the draw log kept in TextBox1.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        If TextBox1.Visible Then
            TextBox1.Visible = False
        Else
            TextBox1.Visible = True
        End If
    End Sub

#End Region

End Class
