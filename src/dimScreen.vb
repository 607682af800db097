' Places a strip along the bottom of the primary screen that scrolls text leftward, or hides it
' and stops the timer when the advert setting is off. Each timer tick only invalidates the picture
' box. Its Paint handler then moves the shared Startx offset and redraws, so the scroll speed
' depends on the timer interval.
Imports System.Drawing.Drawing2D

Public Class dimScreen
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' X position of the text, kept between paints and starting at 0.
    ''' </summary>
    Private Startx As Single

    Private Sub fmOpen(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim p As Point
        p.X = 0
        If My.Settings.advert_off = True Then
            FlowLayoutPanel1.Visible = False
            Timer1.Enabled = False
            ' At the full screen height, the panel sits just below the visible area.
            p.Y = Screen.PrimaryScreen.Bounds.Height

        Else
            FlowLayoutPanel1.Visible = True
            Timer1.Enabled = True
            p.Y = (Screen.PrimaryScreen.Bounds.Height) - (62)

        End If
        FlowLayoutPanel1.Location = p
        FlowLayoutPanel1.Width = Screen.PrimaryScreen.Bounds.Width
        PictureBox1.Width = FlowLayoutPanel1.Width

    End Sub

#Region " Api settings "

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        PictureBox1.Invalidate()
    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        Dim g As Graphics = e.Graphics
        Dim ss As SizeF
        Dim sb As Brush
        Dim c As Color = Color.FromName(My.Settings.text_colour)
        sb = New SolidBrush(c)
        PictureBox1.BackColor = Color.FromName(My.Settings.back_colour)
        g.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        ss = g.MeasureString(main.txtAdvert + My.Settings.win_1 + " " + My.Settings.win_2,
                             New Font("Arial", 32))
        ' Once the text has fully passed the left edge, it wraps to the right. For example, text
        ' 400 wide resets when Startx is below -400, then restarts at the picture box width, such
        ' as 1920.
        If Startx < -ss.Width Then
            Startx = PictureBox1.Width
        Else : Startx = Startx - 3
        End If

        ' Uses the same string and font that were measured, so the wrap point matches the drawn
        ' width.
        g.DrawString(main.txtAdvert + My.Settings.win_1 + " " + My.Settings.win_2,
                     New Font("Arial", 32), sb, New PointF(Startx, 0))
    End Sub

#End Region
End Class
