' Holds the options form's input checks, its file and folder pickers, and its reset to default
' settings. Pairs of text boxes are treated as a low and a high value, and each pair is rechecked
' whenever either box changes. A pair is painted red when the low value exceeds the high value,
' and one pair has extra limits. The browse buttons open a file or folder dialog and copy the
' chosen path into a text box; they write no setting themselves. The reset button overwrites the
' stored settings with fixed values, refreshes the main form's background and sponsor picture,
' saves, and closes this form.
Imports System.IO
Imports System.Data.OleDb
Imports System.Speech
Partial Public Class fmOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both boxes share this handler, so editing either one rechecks the pair. TextBox12 is the low
    ''' value and TextBox11 is the high value.
    ''' </summary>
    Private Sub TextBox11_TextChanged(sender As Object, e As EventArgs) Handles TextBox11.TextChanged, TextBox12.TextChanged

        On Error Resume Next

        ' An emptied box is refilled with 0 so that CDbl always gets some text. Setting Text
        ' raises TextChanged again, so that inner run checks the pair before this outer run goes
        ' on and checks it once more with the same result.
        If TextBox12.Text = "" Then TextBox12.Text = "0"
        If TextBox11.Text = "" Then TextBox11.Text = "0"
        ' Under On Error Resume Next, text that CDbl cannot read, such as "12a", skips this
        ' assignment. The error is noted instead, and both boxes are shown red.
        Err.Clear()
        Dim int1 As Double = CDbl(TextBox12.Text)
        Dim int2 As Double = CDbl(TextBox11.Text)
        Dim badEntry As Boolean = (Err.Number <> 0)

        ' Or evaluates every part. The high value is capped at 1000 and the gap at 999. For
        ' example, 1 and 1000 stay white; 0 and 1000 go red because the gap is 1000; 5 and 1001 go
        ' red on the cap.
        If badEntry Or int1 > int2 Or int2 - int1 > 999 Or int2 > 1000 Then
            TextBox11.BackColor = Color.Red
            TextBox12.BackColor = Color.Red
        Else
            TextBox11.BackColor = Color.White
            TextBox12.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' The same pattern applies to TextBox9 as the low value and TextBox10 as the high value. The
    ''' error flag is kept here too, so unreadable text turns both boxes red.
    ''' </summary>
    Private Sub TextBox10_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged, TextBox10.TextChanged

        On Error Resume Next

        ' As above, refilling an emptied box with 0 re-enters this handler once before the outer
        ' run finishes.
        If TextBox9.Text = "" Then TextBox9.Text = "0"
        If TextBox10.Text = "" Then TextBox10.Text = "0"
        Err.Clear()
        Dim int1 As Double = CDbl(TextBox9.Text)
        Dim int2 As Double = CDbl(TextBox10.Text)
        Dim badEntry As Boolean = (Err.Number <> 0)


        ' Beside text that is not a number, only the order is checked for this pair, with no span
        ' or upper limit. 7 and 7 pass, and 8 and 7 turn red.
        If badEntry Or int1 > int2 Then
            TextBox9.BackColor = Color.Red
            TextBox10.BackColor = Color.Red
        Else
            TextBox9.BackColor = Color.White
            TextBox10.BackColor = Color.White
        End If

    End Sub

    ' The prize field size is not valid for the Off or XS panel width (see Label10).
    Private Sub RadioWP_CheckedChanged(sender As Object, e As EventArgs) Handles RadioWP1.CheckedChanged, RadioWP2.CheckedChanged
        ' This runs for either button. When one of the two becomes unchecked because another width
        ' was picked, the box is enabled again.
        TextBox83.Enabled = Not (RadioWP1.Checked Or RadioWP2.Checked)
    End Sub

    ''' <summary>
    ''' From here on each pair is checked only for order, low box first, and no error flag is taken.
    ''' Text that CDbl cannot read leaves that variable at 0. So "x" as the low value against 5
    ''' stays white, while 5 against "x" as the high value goes red.
    ''' </summary>
    Private Sub TextBox41_TextChanged(sender As Object, e As EventArgs) Handles TextBox40.TextChanged, TextBox41.TextChanged

        On Error Resume Next

        If TextBox40.Text = "" Then TextBox40.Text = "0"
        If TextBox41.Text = "" Then TextBox41.Text = "0"
        Dim int1 As Double = CDbl(TextBox40.Text)
        Dim int2 As Double = CDbl(TextBox41.Text)


        ' Equal values pass: 3 and 3 stay white, while 4 and 3 turn both boxes red.
        If int1 > int2 Then
            TextBox40.BackColor = Color.Red
            TextBox41.BackColor = Color.Red
        Else
            TextBox40.BackColor = Color.White
            TextBox41.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' TextBox44 is the low value and TextBox45 the high value, checked only for order as in the
    ''' pair above.
    ''' </summary>
    Private Sub TextBox45_TextChanged(sender As Object, e As EventArgs) Handles TextBox44.TextChanged, TextBox45.TextChanged

        On Error Resume Next

        If TextBox44.Text = "" Then TextBox44.Text = "0"
        If TextBox45.Text = "" Then TextBox45.Text = "0"
        Dim int1 As Double = CDbl(TextBox44.Text)
        Dim int2 As Double = CDbl(TextBox45.Text)

        If int1 > int2 Then
            TextBox44.BackColor = Color.Red
            TextBox45.BackColor = Color.Red
        Else
            TextBox44.BackColor = Color.White
            TextBox45.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' TextBox48 is the low value and TextBox49 the high value, checked only for order.
    ''' </summary>
    Private Sub TextBox49_TextChanged(sender As Object, e As EventArgs) Handles TextBox48.TextChanged, TextBox49.TextChanged

        On Error Resume Next

        If TextBox48.Text = "" Then TextBox48.Text = "0"
        If TextBox49.Text = "" Then TextBox49.Text = "0"
        Dim int1 As Double = CDbl(TextBox48.Text)
        Dim int2 As Double = CDbl(TextBox49.Text)


        If int1 > int2 Then
            TextBox48.BackColor = Color.Red
            TextBox49.BackColor = Color.Red
        Else
            TextBox48.BackColor = Color.White
            TextBox49.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' TextBox52 is the low value and TextBox53 the high value, checked only for order.
    ''' </summary>
    Private Sub TextBox53_TextChanged(sender As Object, e As EventArgs) Handles TextBox52.TextChanged, TextBox53.TextChanged

        On Error Resume Next

        If TextBox52.Text = "" Then TextBox52.Text = "0"
        If TextBox53.Text = "" Then TextBox53.Text = "0"
        Dim int1 As Double = CDbl(TextBox52.Text)
        Dim int2 As Double = CDbl(TextBox53.Text)

        If int1 > int2 Then
            TextBox52.BackColor = Color.Red
            TextBox53.BackColor = Color.Red
        Else
            TextBox52.BackColor = Color.White
            TextBox53.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' TextBox56 is the low value and TextBox57 the high value, checked only for order.
    ''' </summary>
    Private Sub TextBox57_TextChanged(sender As Object, e As EventArgs) Handles TextBox56.TextChanged, TextBox57.TextChanged

        On Error Resume Next

        If TextBox56.Text = "" Then TextBox56.Text = "0"
        If TextBox57.Text = "" Then TextBox57.Text = "0"
        Dim int1 As Double = CDbl(TextBox56.Text)
        Dim int2 As Double = CDbl(TextBox57.Text)

        If int1 > int2 Then
            TextBox56.BackColor = Color.Red
            TextBox57.BackColor = Color.Red
        Else
            TextBox56.BackColor = Color.White
            TextBox57.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' The dialog opens on the suggested name and lists only .jpg files. DefaultExt adds .jpg when
    ''' the user types a name without an extension. Any result other than OK leaves TextBox16 as it
    ''' was.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        On Error Resume Next

        Dim fd As OpenFileDialog = New OpenFileDialog
        fd.FileName = "background"
        fd.DefaultExt = ".jpg"
        fd.Filter = "Image Files (.jpg)|*.jpg"

        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.TextBox16.Text = fd.FileName
        End If

    End Sub

    ''' <summary>
    ''' This is the same .jpg picker, suggesting the name sponsor and filling TextBox17 only on OK.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        On Error Resume Next

        Dim fd As OpenFileDialog = New OpenFileDialog
        fd.FileName = "sponsor"
        fd.DefaultExt = ".jpg"
        fd.Filter = "Image Files (.jpg)|*.jpg"

        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.TextBox17.Text = fd.FileName
        End If

    End Sub

    ''' <summary>
    ''' The chosen folder path goes into TextBox18. Cancel or closing the dialog keeps the old text.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        On Error Resume Next

        Dim fd As FolderBrowserDialog = New FolderBrowserDialog
        fd.Description = "Select the folder of Images to use for the Screen Saver"

        Dim click As DialogResult = fd.ShowDialog()

        If click = Windows.Forms.DialogResult.OK Then
            TextBox18.Text = fd.SelectedPath
        End If

    End Sub

    ''' <summary>
    ''' This is a text-file picker filtered to .txt. It suggests the name advert and fills TextBox20
    ''' only on OK.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        On Error Resume Next

        Dim fd As OpenFileDialog = New OpenFileDialog
        fd.FileName = "advert"
        fd.DefaultExt = ".txt"
        fd.Filter = "Text Files (.txt)|*.txt"

        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.TextBox20.Text = fd.FileName
        End If

    End Sub

    ''' <summary>
    ''' This handler writes a fixed value to each listed setting, then updates the main form and
    ''' saves. Under On Error Resume Next, a statement that fails is skipped and the remaining
    ''' assignments still run. The text boxes and buttons on this form are not refilled with the new
    ''' values before it closes.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        On Error Resume Next

        ' These manual draw defaults set five prize amounts, though only the first three places
        ' are switched on further down.
        My.Settings.orig_members_file = "members.txt"
        My.Settings.orig_first_prize = "$500"
        My.Settings.orig_second_prize = "$100"
        My.Settings.orig_third_prize = "$50"
        My.Settings.orig_fourth_prize = "$25"
        My.Settings.orig_fifth_prize = "$5"

        ' Only range 1 is left active, with prefix A and numbers 1 to 500 and no exclusions.
        ' Ranges 2 to 6 are switched off, with empty prefixes and zero bounds.
        My.Settings.out_of_bounds = 10
        My.Settings.rd_act_1 = True
        My.Settings.rd_pre_1 = "A"
        My.Settings.rd_start_1 = 1
        My.Settings.rd_last_1 = 500
        My.Settings.rd_excl_num_1 = ""
        My.Settings.rd_excl_1 = False

        My.Settings.rd_act_2 = False
        My.Settings.rd_pre_2 = ""
        My.Settings.rd_start_2 = 0
        My.Settings.rd_last_2 = 0
        My.Settings.rd_excl_num_2 = ""
        My.Settings.rd_excl_2 = False

        My.Settings.rd_act_3 = False
        My.Settings.rd_pre_3 = ""
        My.Settings.rd_start_3 = 0
        My.Settings.rd_last_3 = 0
        My.Settings.rd_excl_num_3 = ""
        My.Settings.rd_excl_3 = False

        My.Settings.rd_act_4 = False
        My.Settings.rd_pre_4 = ""
        My.Settings.rd_start_4 = 0
        My.Settings.rd_last_4 = 0
        My.Settings.rd_excl_num_4 = ""
        My.Settings.rd_excl_4 = False

        My.Settings.rd_act_5 = False
        My.Settings.rd_pre_5 = ""
        My.Settings.rd_start_5 = 0
        My.Settings.rd_last_5 = 0
        My.Settings.rd_excl_num_5 = ""
        My.Settings.rd_excl_5 = False

        My.Settings.rd_act_6 = False
        My.Settings.rd_pre_6 = ""
        My.Settings.rd_start_6 = 0
        My.Settings.rd_last_6 = 0
        My.Settings.rd_excl_num_6 = ""
        My.Settings.rd_excl_6 = False
        ' The second numbered series uses prefix B and runs from 1 to 100 with 20 draws, no
        ' exclusions and a delay of 5.
        My.Settings.lms_last = 100
        My.Settings.lms_start = 1
        My.Settings.lms_prefix = "B"
        My.Settings.orig_theme = "Golf"
        My.Settings.lms_draws = 20
        My.Settings.countdown = 10

        My.Settings.orig_draw_first = True
        My.Settings.orig_draw_second = True
        My.Settings.orig_draw_third = True
        My.Settings.orig_draw_fourth = False
        My.Settings.orig_draw_fifth = False
        My.Settings.verbal_countdown = False
        My.Settings.verbal_winners = True
        My.Settings.verbal_sounds = True

        My.Settings.reverse = False

        My.Settings.back_image = "background.jpg"
        My.Settings.card_image = "card.jpg"
        My.Settings.advert_file = "advert.txt"

        My.Settings.advert_off = False
        My.Settings.show_win = False

        My.Settings.sponsor_image = "sponsor.jpg"

        ' All four scheduled draws are disabled, with no days ticked and a time of 00:00. Each
        ' still gets the same Members Draw setup, theme, member file and prize amounts as the
        ' manual draw, so switching one on later starts from those values.
        My.Settings.auto_1 = False
        My.Settings.auto_2 = False
        My.Settings.auto_3 = False
        My.Settings.auto_4 = False

        My.Settings.auto_1_sun = False
        My.Settings.auto_1_mon = False
        My.Settings.auto_1_tue = False
        My.Settings.auto_1_wed = False
        My.Settings.auto_1_thu = False
        My.Settings.auto_1_fri = False
        My.Settings.auto_1_sat = False
        My.Settings.auto_2_sun = False
        My.Settings.auto_2_mon = False
        My.Settings.auto_2_tue = False
        My.Settings.auto_2_wed = False
        My.Settings.auto_2_thu = False
        My.Settings.auto_2_fri = False
        My.Settings.auto_2_sat = False
        My.Settings.auto_3_sun = False
        My.Settings.auto_3_mon = False
        My.Settings.auto_3_tue = False
        My.Settings.auto_3_wed = False
        My.Settings.auto_3_thu = False
        My.Settings.auto_3_fri = False
        My.Settings.auto_3_sat = False
        My.Settings.auto_4_sun = False
        My.Settings.auto_4_mon = False
        My.Settings.auto_4_tue = False
        My.Settings.auto_4_wed = False
        My.Settings.auto_4_thu = False
        My.Settings.auto_4_fri = False
        My.Settings.auto_4_sat = False

        My.Settings.auto_1_time = "00:00"
        My.Settings.auto_2_time = "00:00"
        My.Settings.auto_3_time = "00:00"
        My.Settings.auto_4_time = "00:00"

        My.Settings.auto_1_type = "Members Draw"
        My.Settings.auto_1_draw_first = True
        My.Settings.auto_1_draw_second = True
        My.Settings.auto_1_draw_third = True
        My.Settings.auto_1_draw_fourth = False
        My.Settings.auto_1_draw_fifth = False
        My.Settings.auto_1_first_prize = "$500"
        My.Settings.auto_1_second_prize = "$100"
        My.Settings.auto_1_third_prize = "$50"
        My.Settings.auto_1_fourth_prize = "$25"
        My.Settings.auto_1_fifth_prize = "$5"
        My.Settings.auto_1_theme = "Golf"
        My.Settings.auto_1_file = "members.txt"
        My.Settings.auto_2_type = "Members Draw"
        My.Settings.auto_2_draw_first = True
        My.Settings.auto_2_draw_second = True
        My.Settings.auto_2_draw_third = True
        My.Settings.auto_2_draw_fourth = False
        My.Settings.auto_2_draw_fifth = False
        My.Settings.auto_2_first_prize = "$500"
        My.Settings.auto_2_second_prize = "$100"
        My.Settings.auto_2_third_prize = "$50"
        My.Settings.auto_2_fourth_prize = "$25"
        My.Settings.auto_2_fifth_prize = "$5"
        My.Settings.auto_2_theme = "Golf"
        My.Settings.auto_2_file = "members.txt"
        My.Settings.auto_3_type = "Members Draw"
        My.Settings.auto_3_draw_first = True
        My.Settings.auto_3_draw_second = True
        My.Settings.auto_3_draw_third = True
        My.Settings.auto_3_draw_fourth = False
        My.Settings.auto_3_draw_fifth = False
        My.Settings.auto_3_first_prize = "$500"
        My.Settings.auto_3_second_prize = "$100"
        My.Settings.auto_3_third_prize = "$50"
        My.Settings.auto_3_fourth_prize = "$25"
        My.Settings.auto_3_fifth_prize = "$5"
        My.Settings.auto_3_theme = "Golf"
        My.Settings.auto_3_file = "members.txt"
        My.Settings.auto_4_type = "Members Draw"
        My.Settings.auto_4_draw_first = True
        My.Settings.auto_4_draw_second = True
        My.Settings.auto_4_draw_third = True
        My.Settings.auto_4_draw_fourth = False
        My.Settings.auto_4_draw_fifth = False
        My.Settings.auto_4_first_prize = "$500"
        My.Settings.auto_4_second_prize = "$100"
        My.Settings.auto_4_third_prize = "$50"
        My.Settings.auto_4_fourth_prize = "$25"
        My.Settings.auto_4_fifth_prize = "$5"
        My.Settings.auto_4_theme = "Golf"
        My.Settings.auto_4_file = "members.txt"
        My.Settings.auto_min = 0

        ' These are the display defaults for timing, colours and panel sizes.
        My.Settings.pause_winner = False
        My.Settings.pause_secs = 6
        My.Settings.wait_secs = 15
        My.Settings.saver_secs = 0
        My.Settings.text_colour = "Green"
        My.Settings.back_colour = "White"
        My.Settings.win_disp = 4
        My.Settings.num_size = 2
        My.Settings.bus_panel = False
        My.Settings.bus_sml = False

        ' All eight bus card entries are emptied.
        My.Settings.bus_card1 = ""
        My.Settings.bus_card2 = ""
        My.Settings.bus_card3 = ""
        My.Settings.bus_card4 = ""
        My.Settings.bus_card5 = ""
        My.Settings.bus_card6 = ""
        My.Settings.bus_card7 = ""
        My.Settings.bus_card8 = ""
        My.Settings.win_panel = False
        My.Settings.full_screen = False
        My.Settings.lms_name = False
        My.Settings.lms_pause_seq = ""
        My.Settings.lms_pause = True

        My.Settings.fill_rows = False

        My.Settings.lms_excl_nums = ""
        My.Settings.lms_exclude = False
        My.Settings.lms_pause_win = False
        My.Settings.lms_delay = 5
        My.Settings.lms_fullscreen = False
        My.Settings.use_web_random = False

        ' The bingo defaults use 75 balls, with the second pattern left as a sample label.
        My.Settings.bingo_ball = 75
        My.Settings.bingo_p1 = "Full House"
        My.Settings.bingo_p2 = "eg. Bullseye"
        My.Settings.bingo_speed = True

        My.Settings.ofbword = "Out of Bounds"
        My.Settings.bg_default = True

        My.Settings.mega_raffle = False
        My.Settings.prize_px = 210


        ' The main form is changed directly so the reset shows at once. It gets the built-in
        ' background resource rather than a file named by back_image.
        main.BackgroundImage = My.Resources.background
        ' REGKEY is read but not reset, so it alone decides which sponsor picture is shown.
        ' File.Exists resolves the relative name sponsor.jpg against the current working
        ' directory. If that file is present it is loaded by path; otherwise the registered
        ' resource is used. Without REGKEY the generic picture is shown whatever files exist.
        If My.Settings.REGKEY = True Then
            If File.Exists(My.Settings.sponsor_image) = True Then
                main.PictureBox3.ImageLocation = My.Settings.sponsor_image
            Else
                main.PictureBox3.Image = My.Resources.Registered_Sponsor
            End If
        Else
            main.PictureBox3.Image = My.Resources.Generic_Sponsor
        End If

        ' Save persists the reset values for later runs; without it they would last only for this
        ' session. The form closes right after saving.
        My.Settings.Save()
        Me.Close()

    End Sub

    ''' <summary>
    ''' This is another sponsor .jpg picker, filling TextBox25 only on OK.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        On Error Resume Next

        Dim fd As OpenFileDialog = New OpenFileDialog
        fd.FileName = "sponsor"
        fd.DefaultExt = ".jpg"
        fd.Filter = "Image Files (.jpg)|*.jpg"

        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.TextBox25.Text = fd.FileName
        End If

    End Sub

    ''' <summary>
    ''' This is a sponsor .jpg picker for TextBox28; a cancelled dialog leaves the box unchanged.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        On Error Resume Next

        Dim fd As OpenFileDialog = New OpenFileDialog
        fd.FileName = "sponsor"
        fd.DefaultExt = ".jpg"
        fd.Filter = "Image Files (.jpg)|*.jpg"

        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.TextBox28.Text = fd.FileName
        End If

    End Sub

    ''' <summary>
    ''' This is a sponsor .jpg picker for TextBox30, following the same pattern.
    ''' </summary>
    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click

        On Error Resume Next

        Dim fd As OpenFileDialog = New OpenFileDialog
        fd.FileName = "sponsor"
        fd.DefaultExt = ".jpg"
        fd.Filter = "Image Files (.jpg)|*.jpg"

        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.TextBox30.Text = fd.FileName
        End If

    End Sub

    ''' <summary>
    ''' This is a sponsor .jpg picker for TextBox32; like the others, it writes only the text box
    ''' and no setting.
    ''' </summary>
    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click

        On Error Resume Next

        Dim fd As OpenFileDialog = New OpenFileDialog
        fd.FileName = "sponsor"
        fd.DefaultExt = ".jpg"
        fd.Filter = "Image Files (.jpg)|*.jpg"

        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.TextBox32.Text = fd.FileName
        End If

    End Sub

End Class
