' Fills the options form from the saved application settings when it opens, then checks what the
' user types into several boxes. The load handler copies each setting into its control one line at
' a time. It turns a few stored numbers into a radio button choice and trims a wrapped list before
' showing it. The other handlers run later, while the user edits. A file picker writes a path into
' the members box, a range check colours one numeric box, and two key filters limit which
' characters certain boxes accept. No code in this file writes the controls back to the settings.
Imports System.Speech.Synthesis
Partial Public Class fmOptions
    Inherits Form

    ' load data into options form
    Private Sub fmOpen(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With Resume Next, a failing assignment is skipped and loading carries on with the next
        ' line. For example, a setting whose value cannot be converted to the control's property
        ' type leaves that control at whatever it held before, instead of stopping the whole form
        ' from opening.
        On Error Resume Next
        ' load options
        TextBox1.Text = My.Settings.orig_members_file
        TextBox2.Text = My.Settings.orig_first_prize
        TextBox3.Text = My.Settings.orig_second_prize
        TextBox4.Text = My.Settings.orig_third_prize
        TextBox5.Text = My.Settings.orig_fourth_prize
        TextBox6.Text = My.Settings.orig_fifth_prize
        ' When this assignment changes TextBox7's text, its TextChanged handler runs straight
        ' away. A loaded value outside 0 to 95 therefore shows red as soon as the form opens, and
        ' an empty value is replaced by "0".
        TextBox7.Text = My.Settings.out_of_bounds
        ' Six groups of settings follow, each loaded the same way: an active flag, a prefix, a
        ' start, a last, an exclude flag and an exclude list. The control numbers do not follow
        ' the setting numbers, so when a group is changed each pairing must be read from its own
        ' line.
        CheckBox56.Checked = My.Settings.rd_act_1
        TextBox8.Text = My.Settings.rd_pre_1
        TextBox9.Text = My.Settings.rd_start_1
        TextBox10.Text = My.Settings.rd_last_1
        CheckBox47.Checked = My.Settings.rd_excl_1
        TextBox39.Text = My.Settings.rd_excl_num_1
        CheckBox57.Checked = My.Settings.rd_act_2
        TextBox37.Text = My.Settings.rd_pre_2
        TextBox40.Text = My.Settings.rd_start_2
        TextBox41.Text = My.Settings.rd_last_2
        CheckBox51.Checked = My.Settings.rd_excl_2
        TextBox36.Text = My.Settings.rd_excl_num_2
        CheckBox58.Checked = My.Settings.rd_act_3
        TextBox43.Text = My.Settings.rd_pre_3
        TextBox44.Text = My.Settings.rd_start_3
        TextBox45.Text = My.Settings.rd_last_3
        CheckBox52.Checked = My.Settings.rd_excl_3
        TextBox42.Text = My.Settings.rd_excl_num_3
        CheckBox59.Checked = My.Settings.rd_act_4
        TextBox47.Text = My.Settings.rd_pre_4
        TextBox48.Text = My.Settings.rd_start_4
        TextBox49.Text = My.Settings.rd_last_4
        CheckBox53.Checked = My.Settings.rd_excl_4
        TextBox46.Text = My.Settings.rd_excl_num_4
        CheckBox60.Checked = My.Settings.rd_act_5
        TextBox51.Text = My.Settings.rd_pre_5
        TextBox52.Text = My.Settings.rd_start_5
        TextBox53.Text = My.Settings.rd_last_5
        CheckBox54.Checked = My.Settings.rd_excl_5
        TextBox50.Text = My.Settings.rd_excl_num_5
        CheckBox61.Checked = My.Settings.rd_act_6
        TextBox55.Text = My.Settings.rd_pre_6
        TextBox56.Text = My.Settings.rd_start_6
        TextBox57.Text = My.Settings.rd_last_6
        CheckBox55.Checked = My.Settings.rd_excl_6
        TextBox54.Text = My.Settings.rd_excl_num_6
        ' The lms settings are loaded in the order last, start, prefix, so TextBox11 to TextBox13
        ' hold them in that order.
        TextBox11.Text = My.Settings.lms_last
        TextBox12.Text = My.Settings.lms_start
        TextBox13.Text = My.Settings.lms_prefix
        ComboBox1.Text = My.Settings.orig_theme
        TextBox14.Text = My.Settings.lms_draws
        TextBox15.Text = My.Settings.countdown
        ' Five flags match the five original prize boxes, TextBox2 to TextBox6, loaded above.
        CheckBox1.Checked = My.Settings.orig_draw_first
        CheckBox2.Checked = My.Settings.orig_draw_second
        CheckBox3.Checked = My.Settings.orig_draw_third
        CheckBox4.Checked = My.Settings.orig_draw_fourth
        CheckBox5.Checked = My.Settings.orig_draw_fifth
        CheckBox7.Checked = My.Settings.verbal_winners
        CheckBox8.Checked = My.Settings.verbal_sounds
        TextBox16.Text = My.Settings.back_image
        CheckBox9.Checked = My.Settings.reverse
        CheckBox10.Checked = My.Settings.auto_1
        CheckBox11.Checked = My.Settings.auto_2
        CheckBox12.Checked = My.Settings.auto_3
        CheckBox37.Checked = My.Settings.auto_4
        ' Each of the four automatic slots has seven day flags, Sunday to Saturday. The fourth
        ' slot's check boxes are numbered out of order (35, 38, 40, 42, 41, 39, 36), so check the
        ' mapping line by line before changing it.
        CheckBox13.Checked = My.Settings.auto_1_sun
        CheckBox14.Checked = My.Settings.auto_1_mon
        CheckBox15.Checked = My.Settings.auto_1_tue
        CheckBox16.Checked = My.Settings.auto_1_wed
        CheckBox17.Checked = My.Settings.auto_1_thu
        CheckBox18.Checked = My.Settings.auto_1_fri
        CheckBox19.Checked = My.Settings.auto_1_sat
        CheckBox20.Checked = My.Settings.auto_2_sun
        CheckBox21.Checked = My.Settings.auto_2_mon
        CheckBox22.Checked = My.Settings.auto_2_tue
        CheckBox23.Checked = My.Settings.auto_2_wed
        CheckBox24.Checked = My.Settings.auto_2_thu
        CheckBox25.Checked = My.Settings.auto_2_fri
        CheckBox26.Checked = My.Settings.auto_2_sat
        CheckBox27.Checked = My.Settings.auto_3_sun
        CheckBox28.Checked = My.Settings.auto_3_mon
        CheckBox29.Checked = My.Settings.auto_3_tue
        CheckBox30.Checked = My.Settings.auto_3_wed
        CheckBox31.Checked = My.Settings.auto_3_thu
        CheckBox32.Checked = My.Settings.auto_3_fri
        CheckBox33.Checked = My.Settings.auto_3_sat
        CheckBox35.Checked = My.Settings.auto_4_sun
        CheckBox38.Checked = My.Settings.auto_4_mon
        CheckBox40.Checked = My.Settings.auto_4_tue
        CheckBox42.Checked = My.Settings.auto_4_wed
        CheckBox41.Checked = My.Settings.auto_4_thu
        CheckBox39.Checked = My.Settings.auto_4_fri
        CheckBox36.Checked = My.Settings.auto_4_sat
        ' The fourth slot's time goes to ComboBox4, while slots one to three use ComboBox5 to
        ' ComboBox7.
        ComboBox5.Text = My.Settings.auto_1_time
        ComboBox6.Text = My.Settings.auto_2_time
        ComboBox7.Text = My.Settings.auto_3_time
        ComboBox4.Text = My.Settings.auto_4_time
        ' Each automatic slot loads the same block in turn: a type, five draw flags, five prize
        ' texts, a theme and a file. The file box number sits just before, or just after, that
        ' slot's prize boxes depending on the slot.
        ComboBox8.Text = My.Settings.auto_1_type
        CheckBox64.Checked = My.Settings.auto_1_draw_first
        CheckBox65.Checked = My.Settings.auto_1_draw_second
        CheckBox66.Checked = My.Settings.auto_1_draw_third
        CheckBox67.Checked = My.Settings.auto_1_draw_fourth
        CheckBox68.Checked = My.Settings.auto_1_draw_fifth
        TextBox58.Text = My.Settings.auto_1_first_prize
        TextBox59.Text = My.Settings.auto_1_second_prize
        TextBox60.Text = My.Settings.auto_1_third_prize
        TextBox61.Text = My.Settings.auto_1_fourth_prize
        TextBox62.Text = My.Settings.auto_1_fifth_prize
        ComboBox9.Text = My.Settings.auto_1_theme
        TextBox63.Text = My.Settings.auto_1_file
        ComboBox10.Text = My.Settings.auto_2_type
        CheckBox69.Checked = My.Settings.auto_2_draw_first
        CheckBox70.Checked = My.Settings.auto_2_draw_second
        CheckBox71.Checked = My.Settings.auto_2_draw_third
        CheckBox72.Checked = My.Settings.auto_2_draw_fourth
        CheckBox73.Checked = My.Settings.auto_2_draw_fifth
        TextBox65.Text = My.Settings.auto_2_first_prize
        TextBox66.Text = My.Settings.auto_2_second_prize
        TextBox67.Text = My.Settings.auto_2_third_prize
        TextBox68.Text = My.Settings.auto_2_fourth_prize
        TextBox69.Text = My.Settings.auto_2_fifth_prize
        ComboBox11.Text = My.Settings.auto_2_theme
        TextBox64.Text = My.Settings.auto_2_file
        ComboBox12.Text = My.Settings.auto_3_type
        CheckBox74.Checked = My.Settings.auto_3_draw_first
        CheckBox75.Checked = My.Settings.auto_3_draw_second
        CheckBox76.Checked = My.Settings.auto_3_draw_third
        CheckBox77.Checked = My.Settings.auto_3_draw_fourth
        CheckBox78.Checked = My.Settings.auto_3_draw_fifth
        TextBox71.Text = My.Settings.auto_3_first_prize
        TextBox72.Text = My.Settings.auto_3_second_prize
        TextBox73.Text = My.Settings.auto_3_third_prize
        TextBox74.Text = My.Settings.auto_3_fourth_prize
        TextBox75.Text = My.Settings.auto_3_fifth_prize
        ComboBox13.Text = My.Settings.auto_3_theme
        TextBox70.Text = My.Settings.auto_3_file
        ComboBox14.Text = My.Settings.auto_4_type
        CheckBox79.Checked = My.Settings.auto_4_draw_first
        CheckBox80.Checked = My.Settings.auto_4_draw_second
        CheckBox81.Checked = My.Settings.auto_4_draw_third
        CheckBox82.Checked = My.Settings.auto_4_draw_fourth
        CheckBox83.Checked = My.Settings.auto_4_draw_fifth
        TextBox77.Text = My.Settings.auto_4_first_prize
        TextBox78.Text = My.Settings.auto_4_second_prize
        TextBox79.Text = My.Settings.auto_4_third_prize
        TextBox80.Text = My.Settings.auto_4_fourth_prize
        TextBox81.Text = My.Settings.auto_4_fifth_prize
        ComboBox15.Text = My.Settings.auto_4_theme
        TextBox76.Text = My.Settings.auto_4_file
        TextBox22.Text = My.Settings.auto_min
        CheckBox6.Checked = My.Settings.pause_winner
        TextBox23.Text = My.Settings.pause_secs
        TextBox19.Text = My.Settings.saver_secs
        CheckBox43.Checked = My.Settings.win_panel
        CheckBox63.Checked = My.Settings.full_screen
        CheckBox44.Checked = My.Settings.lms_name
        CheckBox45.Checked = My.Settings.fill_rows
        CheckBox46.Checked = My.Settings.lms_exclude
        TextBox38.Text = My.Settings.lms_excl_nums
        CheckBox62.Checked = My.Settings.lms_pause_win
        TextBox82.Text = My.Settings.lms_delay
        CheckBox86.Checked = My.Settings.lms_fullscreen
        CheckBox84.Checked = My.Settings.use_web_random
        TextBox33.Text = My.Settings.bingo_p1
        TextBox34.Text = My.Settings.bingo_p2
        ' There are ninety boxes here, each named with the same two-digit number as its setting,
        ' so lingo01 gets lingo01 and so on up to lingo90.
        lingo01.Text = My.Settings.lingo01
        lingo02.Text = My.Settings.lingo02
        lingo03.Text = My.Settings.lingo03
        lingo04.Text = My.Settings.lingo04
        lingo05.Text = My.Settings.lingo05
        lingo06.Text = My.Settings.lingo06
        lingo07.Text = My.Settings.lingo07
        lingo08.Text = My.Settings.lingo08
        lingo09.Text = My.Settings.lingo09
        lingo10.Text = My.Settings.lingo10
        lingo11.Text = My.Settings.lingo11
        lingo12.Text = My.Settings.lingo12
        lingo13.Text = My.Settings.lingo13
        lingo14.Text = My.Settings.lingo14
        lingo15.Text = My.Settings.lingo15
        lingo16.Text = My.Settings.lingo16
        lingo17.Text = My.Settings.lingo17
        lingo18.Text = My.Settings.lingo18
        lingo19.Text = My.Settings.lingo19
        lingo20.Text = My.Settings.lingo20
        lingo21.Text = My.Settings.lingo21
        lingo22.Text = My.Settings.lingo22
        lingo23.Text = My.Settings.lingo23
        lingo24.Text = My.Settings.lingo24
        lingo25.Text = My.Settings.lingo25
        lingo26.Text = My.Settings.lingo26
        lingo27.Text = My.Settings.lingo27
        lingo28.Text = My.Settings.lingo28
        lingo29.Text = My.Settings.lingo29
        lingo30.Text = My.Settings.lingo30
        lingo31.Text = My.Settings.lingo31
        lingo32.Text = My.Settings.lingo32
        lingo33.Text = My.Settings.lingo33
        lingo34.Text = My.Settings.lingo34
        lingo35.Text = My.Settings.lingo35
        lingo36.Text = My.Settings.lingo36
        lingo37.Text = My.Settings.lingo37
        lingo38.Text = My.Settings.lingo38
        lingo39.Text = My.Settings.lingo39
        lingo40.Text = My.Settings.lingo40
        lingo41.Text = My.Settings.lingo41
        lingo42.Text = My.Settings.lingo42
        lingo43.Text = My.Settings.lingo43
        lingo44.Text = My.Settings.lingo44
        lingo45.Text = My.Settings.lingo45
        lingo46.Text = My.Settings.lingo46
        lingo47.Text = My.Settings.lingo47
        lingo48.Text = My.Settings.lingo48
        lingo49.Text = My.Settings.lingo49
        lingo50.Text = My.Settings.lingo50
        lingo51.Text = My.Settings.lingo51
        lingo52.Text = My.Settings.lingo52
        lingo53.Text = My.Settings.lingo53
        lingo54.Text = My.Settings.lingo54
        lingo55.Text = My.Settings.lingo55
        lingo56.Text = My.Settings.lingo56
        lingo57.Text = My.Settings.lingo57
        lingo58.Text = My.Settings.lingo58
        lingo59.Text = My.Settings.lingo59
        lingo60.Text = My.Settings.lingo60
        lingo61.Text = My.Settings.lingo61
        lingo62.Text = My.Settings.lingo62
        lingo63.Text = My.Settings.lingo63
        lingo64.Text = My.Settings.lingo64
        lingo65.Text = My.Settings.lingo65
        lingo66.Text = My.Settings.lingo66
        lingo67.Text = My.Settings.lingo67
        lingo68.Text = My.Settings.lingo68
        lingo69.Text = My.Settings.lingo69
        lingo70.Text = My.Settings.lingo70
        lingo71.Text = My.Settings.lingo71
        lingo72.Text = My.Settings.lingo72
        lingo73.Text = My.Settings.lingo73
        lingo74.Text = My.Settings.lingo74
        lingo75.Text = My.Settings.lingo75
        lingo76.Text = My.Settings.lingo76
        lingo77.Text = My.Settings.lingo77
        lingo78.Text = My.Settings.lingo78
        lingo79.Text = My.Settings.lingo79
        lingo80.Text = My.Settings.lingo80
        lingo81.Text = My.Settings.lingo81
        lingo82.Text = My.Settings.lingo82
        lingo83.Text = My.Settings.lingo83
        lingo84.Text = My.Settings.lingo84
        lingo85.Text = My.Settings.lingo85
        lingo86.Text = My.Settings.lingo86
        lingo87.Text = My.Settings.lingo87
        lingo88.Text = My.Settings.lingo88
        lingo89.Text = My.Settings.lingo89
        lingo90.Text = My.Settings.lingo90
        CheckBox48.Checked = My.Settings.bingo_speed
        TextBox35.Text = My.Settings.ofbword
        CheckBox49.Checked = My.Settings.bg_default
        CheckBox85.Checked = My.Settings.mega_raffle
        ' The sequence is stored with one extra character at each end, and the Substring call
        ' strips them. For example, ",3,7," shows as "3,7". The empty string needs its own branch,
        ' because Len - 2 would be -2 and Substring would raise an error. A stored ",," also shows
        ' as an empty box.
        If My.Settings.lms_pause_seq = ",," Or My.Settings.lms_pause_seq = "" Then
            TextBox24.Text = ""
        Else
            TextBox24.Text = My.Settings.lms_pause_seq.Substring(1, Len(My.Settings.lms_pause_seq) - 2)
        End If
        ' Only 75 and 90 select a button. Any other stored number checks neither, so both buttons
        ' keep their designer state.
        If My.Settings.bingo_ball = 75 Then
            RadioButton7.Checked = True
        ElseIf My.Settings.bingo_ball = 90 Then
            RadioButton8.Checked = True
        End If
        ' Values 1 to 6 pick the matching RadioWP button. Every other value, including 0 or 7,
        ' falls through to RadioWP7.
        If My.Settings.win_disp = 1 Then
            RadioWP1.Checked = True
        ElseIf My.Settings.win_disp = 2 Then
            RadioWP2.Checked = True
        ElseIf My.Settings.win_disp = 3 Then
            RadioWP3.Checked = True
        ElseIf My.Settings.win_disp = 4 Then
            RadioWP4.Checked = True
        ElseIf My.Settings.win_disp = 5 Then
            RadioWP5.Checked = True
        ElseIf My.Settings.win_disp = 6 Then
            RadioWP6.Checked = True
        Else
            RadioWP7.Checked = True
        End If
        ' Here RadioButton5 is the fallback. A stored 1 picks RadioButton4, a stored 3 picks
        ' RadioButton6, and 2 or any other number picks RadioButton5.
        If My.Settings.num_size = 1 Then
            RadioButton4.Checked = True
        ElseIf My.Settings.num_size = 3 Then
            RadioButton6.Checked = True
        Else
            RadioButton5.Checked = True
        End If
        TextBox83.Text = My.Settings.prize_px
        ComboBox2.Text = My.Settings.text_colour
        ComboBox3.Text = My.Settings.back_colour
        CheckBox34.Checked = My.Settings.bus_panel
        CheckBox50.Checked = My.Settings.bus_sml
        TextBox17.Text = My.Settings.sponsor_image
        TextBox18.Text = My.Settings.card_image
        CheckBox87.Checked = My.Settings.advert_off
        TextBox20.Text = My.Settings.advert_file
        CheckBox88.Checked = My.Settings.show_win
        TextBox21.Text = My.Settings.wait_secs
        ' The eight card settings map to TextBox25, 28, 30, 32, 26, 27, 29 and 31, in that order,
        ' so the box numbers do not follow the card numbers.
        TextBox25.Text = My.Settings.bus_card1
        TextBox28.Text = My.Settings.bus_card2
        TextBox30.Text = My.Settings.bus_card3
        TextBox32.Text = My.Settings.bus_card4
        TextBox26.Text = My.Settings.bus_card5
        TextBox27.Text = My.Settings.bus_card6
        TextBox29.Text = My.Settings.bus_card7
        TextBox31.Text = My.Settings.bus_card8
    End Sub
    ' open file dialogue to select MemberIds file
    Private Sub fndFile(sender As Object, e As EventArgs) Handles Button2.Click
        On Error Resume Next
        ' The dialog starts with "members" as the suggested name and shows only .txt files.
        Dim dlg As New OpenFileDialog
        dlg.FileName = "members"
        dlg.DefaultExt = ".txt"
        dlg.Filter = "Text documents (.txt)|*.txt"
        ' The comparison always gives True or False. Only OK writes the path, so Cancel or closing
        ' the dialog leaves TextBox1 as it was.
        Dim result? As Boolean = (dlg.ShowDialog() = DialogResult.OK)
        If result = True Then
            TextBox1.Text = dlg.FileName
        End If
    End Sub
    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged
        On Error Resume Next
        ' An emptied box is set to "0", which raises TextChanged again. That nested run sees "0",
        ' which is in range, and colours the box white.
        If TextBox7.Text = "" Then
            TextBox7.Text = "0"
        End If
        Dim lim As Double
        ' Err is cleared here so that the test below reflects only the CDbl conversion and not an
        ' error left over from earlier.
        Err.Clear()
        ' If the text is not a number, CDbl raises an error that Resume Next skips, and lim stays
        ' at 0. The Err.Number test is the only thing that turns such text red, because lim alone
        ' would pass as 0.
        lim = CDbl(TextBox7.Text)
        ' Valid values run from 0 to 95, both ends included. For example, 95 is white and 95.5 is
        ' red. Any other value, or text that is not a number, colours the box red but does not
        ' stop it being kept.
        If Err.Number <> 0 Or lim < 0 Or lim > 95 Then
            TextBox7.BackColor = Color.Red
        Else
            TextBox7.BackColor = Color.White
        End If

    End Sub
    ' Allow only numbers to be entered in textboxes
    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox56.KeyPress, TextBox57.KeyPress, TextBox52.KeyPress, TextBox53.KeyPress, TextBox48.KeyPress, TextBox49.KeyPress, TextBox44.KeyPress, TextBox45.KeyPress, TextBox40.KeyPress, TextBox41.KeyPress
        On Error Resume Next
        ' Or evaluates both sides here. Both checks are cheap and have no side effects, so this
        ' makes no difference to the result.
        If Not (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub
    ' Allow only numbers and comma's to be entered in textboxes
    Private Sub Exclude_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox24.KeyPress, TextBox38.KeyPress, TextBox39.KeyPress, TextBox54.KeyPress, TextBox50.KeyPress, TextBox46.KeyPress, TextBox42.KeyPress, TextBox36.KeyPress
        On Error Resume Next
        ' The check is only per character. A list such as "3,,7" or a leading comma can still be
        ' typed, and any layout of the list is left to whatever reads it.
        If Not (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Or e.KeyChar = ",") Then
            e.Handled = True
        End If
    End Sub


End Class
