' Copies the option controls on this form into My.Settings when the save button is clicked, then
' persists them and closes the form. Most values are stored as typed. Exclusion and pause lists
' are trimmed and their flags cleared when a list is blank, and a few empty numeric fields get
' defaults first. Radio-button groups are turned into integer codes. Settings with a visible
' effect are applied to the main form at once: its background, and, only when REGKEY is set, the
' sponsor picture and the advert banner and timer. My.Settings.Save runs only after all of this,
' and the cancel button closes the form without calling it.
Partial Public Class fmOptions
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' Any statement that throws is skipped and the next one runs. If a setting has a numeric
        ' type and its box holds text that will not convert, that setting silently keeps its old
        ' value and the rest of the save still happens. The same holds for a failure inside
        ' My.Settings.Save: the form still closes.
        On Error Resume Next

        ' These prize and file values are copied as raw text with no trimming or checking, so
        ' whatever is in the box, blank included, is what gets stored.
        My.Settings.orig_members_file = TextBox1.Text
        My.Settings.orig_first_prize = TextBox2.Text
        My.Settings.orig_second_prize = TextBox3.Text
        My.Settings.orig_third_prize = TextBox4.Text
        My.Settings.orig_fourth_prize = TextBox5.Text
        My.Settings.orig_fifth_prize = TextBox6.Text

        My.Settings.out_of_bounds = TextBox7.Text

        ' This is the first of six numbered range blocks with the same shape. Pairings between
        ' controls and settings are not sequential (CheckBox56 with range 1, CheckBox57 with range
        ' 2, and so on), so check the designer before moving controls.
        My.Settings.rd_act_1 = CheckBox56.Checked
        My.Settings.rd_pre_1 = TextBox8.Text
        My.Settings.rd_start_1 = TextBox9.Text
        My.Settings.rd_last_1 = TextBox10.Text

        ' The exclusion flag is taken from the checkbox here but is forced back to False below
        ' when the list is blank. A checked box with "  " in TextBox39 therefore stores rd_excl_1
        ' = False and rd_excl_num_1 = "", so an enabled exclusion is never saved with an empty
        ' list.
        My.Settings.rd_excl_1 = CheckBox47.Checked
        If Trim(TextBox39.Text) = "" Then
            My.Settings.rd_excl_1 = False
            My.Settings.rd_excl_num_1 = ""
        Else
            ' The list is stored trimmed, so " 4,9 " is saved as "4,9"; spaces inside the list are
            ' kept.
            My.Settings.rd_excl_num_1 = Trim(TextBox39.Text)
        End If

        My.Settings.rd_act_2 = CheckBox57.Checked
        My.Settings.rd_pre_2 = TextBox37.Text
        My.Settings.rd_start_2 = TextBox40.Text
        My.Settings.rd_last_2 = TextBox41.Text

        ' This is the same blank-list rule as range 1, using CheckBox51 and TextBox36.
        My.Settings.rd_excl_2 = CheckBox51.Checked
        If Trim(TextBox36.Text) = "" Then
            My.Settings.rd_excl_2 = False
            My.Settings.rd_excl_num_2 = ""
        Else
            My.Settings.rd_excl_num_2 = Trim(TextBox36.Text)
        End If

        My.Settings.rd_act_3 = CheckBox58.Checked
        My.Settings.rd_pre_3 = TextBox43.Text
        My.Settings.rd_start_3 = TextBox44.Text
        My.Settings.rd_last_3 = TextBox45.Text

        ' This is the same blank-list rule, using CheckBox52 and TextBox42.
        My.Settings.rd_excl_3 = CheckBox52.Checked
        If Trim(TextBox42.Text) = "" Then
            My.Settings.rd_excl_3 = False
            My.Settings.rd_excl_num_3 = ""
        Else
            My.Settings.rd_excl_num_3 = Trim(TextBox42.Text)
        End If

        My.Settings.rd_act_4 = CheckBox59.Checked
        My.Settings.rd_pre_4 = TextBox47.Text
        My.Settings.rd_start_4 = TextBox48.Text
        My.Settings.rd_last_4 = TextBox49.Text

        ' This is the same blank-list rule, using CheckBox53 and TextBox46.
        My.Settings.rd_excl_4 = CheckBox53.Checked
        If Trim(TextBox46.Text) = "" Then
            My.Settings.rd_excl_4 = False
            My.Settings.rd_excl_num_4 = ""
        Else
            My.Settings.rd_excl_num_4 = Trim(TextBox46.Text)
        End If

        My.Settings.rd_act_5 = CheckBox60.Checked
        My.Settings.rd_pre_5 = TextBox51.Text
        My.Settings.rd_start_5 = TextBox52.Text
        My.Settings.rd_last_5 = TextBox53.Text

        ' This is the same blank-list rule, using CheckBox54 and TextBox50.
        My.Settings.rd_excl_5 = CheckBox54.Checked
        If Trim(TextBox50.Text) = "" Then
            My.Settings.rd_excl_5 = False
            My.Settings.rd_excl_num_5 = ""
        Else
            My.Settings.rd_excl_num_5 = Trim(TextBox50.Text)
        End If

        My.Settings.rd_act_6 = CheckBox61.Checked
        My.Settings.rd_pre_6 = TextBox55.Text
        My.Settings.rd_start_6 = TextBox56.Text
        My.Settings.rd_last_6 = TextBox57.Text

        ' This is the same blank-list rule, using CheckBox55 and TextBox54.
        My.Settings.rd_excl_6 = CheckBox55.Checked
        If Trim(TextBox54.Text) = "" Then
            My.Settings.rd_excl_6 = False
            My.Settings.rd_excl_num_6 = ""
        Else
            My.Settings.rd_excl_num_6 = Trim(TextBox54.Text)
        End If

        My.Settings.lms_last = TextBox11.Text
        My.Settings.lms_start = TextBox12.Text
        My.Settings.lms_prefix = TextBox13.Text

        My.Settings.orig_theme = ComboBox1.Text

        My.Settings.orig_draw_first = CheckBox1.Checked
        My.Settings.orig_draw_second = CheckBox2.Checked
        My.Settings.orig_draw_third = CheckBox3.Checked
        My.Settings.orig_draw_fourth = CheckBox4.Checked
        My.Settings.orig_draw_fifth = CheckBox5.Checked

        My.Settings.verbal_winners = CheckBox7.Checked
        My.Settings.verbal_sounds = CheckBox8.Checked

        My.Settings.reverse = CheckBox9.Checked

        My.Settings.back_image = TextBox16.Text

        ' auto_4 is read from CheckBox37, out of step with the 10 to 12 used for the first three
        ' schedules.
        My.Settings.auto_1 = CheckBox10.Checked
        My.Settings.auto_2 = CheckBox11.Checked
        My.Settings.auto_3 = CheckBox12.Checked
        My.Settings.auto_4 = CheckBox37.Checked

        My.Settings.auto_1_sun = CheckBox13.Checked
        My.Settings.auto_1_mon = CheckBox14.Checked
        My.Settings.auto_1_tue = CheckBox15.Checked
        My.Settings.auto_1_wed = CheckBox16.Checked
        My.Settings.auto_1_thu = CheckBox17.Checked
        My.Settings.auto_1_fri = CheckBox18.Checked
        My.Settings.auto_1_sat = CheckBox19.Checked

        My.Settings.auto_2_sun = CheckBox20.Checked
        My.Settings.auto_2_mon = CheckBox21.Checked
        My.Settings.auto_2_tue = CheckBox22.Checked
        My.Settings.auto_2_wed = CheckBox23.Checked
        My.Settings.auto_2_thu = CheckBox24.Checked
        My.Settings.auto_2_fri = CheckBox25.Checked
        My.Settings.auto_2_sat = CheckBox26.Checked

        My.Settings.auto_3_sun = CheckBox27.Checked
        My.Settings.auto_3_mon = CheckBox28.Checked
        My.Settings.auto_3_tue = CheckBox29.Checked
        My.Settings.auto_3_wed = CheckBox30.Checked
        My.Settings.auto_3_thu = CheckBox31.Checked
        My.Settings.auto_3_fri = CheckBox32.Checked
        My.Settings.auto_3_sat = CheckBox33.Checked

        ' The day boxes for schedule 4 are not in numeric order: Sunday is 35, Monday 38, Tuesday
        ' 40, Wednesday 42, Thursday 41, Friday 39 and Saturday 36. Keep these pairings if the
        ' layout changes.
        My.Settings.auto_4_sun = CheckBox35.Checked
        My.Settings.auto_4_mon = CheckBox38.Checked
        My.Settings.auto_4_tue = CheckBox40.Checked
        My.Settings.auto_4_wed = CheckBox42.Checked
        My.Settings.auto_4_thu = CheckBox41.Checked
        My.Settings.auto_4_fri = CheckBox39.Checked
        My.Settings.auto_4_sat = CheckBox36.Checked

        My.Settings.auto_1_time = ComboBox5.Text
        My.Settings.auto_2_time = ComboBox6.Text
        My.Settings.auto_3_time = ComboBox7.Text
        ' Schedule 4's time comes from ComboBox4, not the next number after ComboBox7.
        My.Settings.auto_4_time = ComboBox4.Text

        My.Settings.auto_1_type = ComboBox8.Text
        My.Settings.auto_1_draw_first = CheckBox64.Checked
        My.Settings.auto_1_draw_second = CheckBox65.Checked
        My.Settings.auto_1_draw_third = CheckBox66.Checked
        My.Settings.auto_1_draw_fourth = CheckBox67.Checked
        My.Settings.auto_1_draw_fifth = CheckBox68.Checked

        My.Settings.auto_1_first_prize = TextBox58.Text
        My.Settings.auto_1_second_prize = TextBox59.Text
        My.Settings.auto_1_third_prize = TextBox60.Text
        My.Settings.auto_1_fourth_prize = TextBox61.Text
        My.Settings.auto_1_fifth_prize = TextBox62.Text

        My.Settings.auto_1_theme = ComboBox9.Text
        My.Settings.auto_1_file = TextBox63.Text


        My.Settings.auto_2_type = ComboBox10.Text
        My.Settings.auto_2_draw_first = CheckBox69.Checked
        My.Settings.auto_2_draw_second = CheckBox70.Checked
        My.Settings.auto_2_draw_third = CheckBox71.Checked
        My.Settings.auto_2_draw_fourth = CheckBox72.Checked
        My.Settings.auto_2_draw_fifth = CheckBox73.Checked

        My.Settings.auto_2_first_prize = TextBox65.Text
        My.Settings.auto_2_second_prize = TextBox66.Text
        My.Settings.auto_2_third_prize = TextBox67.Text
        My.Settings.auto_2_fourth_prize = TextBox68.Text
        My.Settings.auto_2_fifth_prize = TextBox69.Text

        My.Settings.auto_2_theme = ComboBox11.Text
        My.Settings.auto_2_file = TextBox64.Text


        My.Settings.auto_3_type = ComboBox12.Text
        My.Settings.auto_3_draw_first = CheckBox74.Checked
        My.Settings.auto_3_draw_second = CheckBox75.Checked
        My.Settings.auto_3_draw_third = CheckBox76.Checked
        My.Settings.auto_3_draw_fourth = CheckBox77.Checked
        My.Settings.auto_3_draw_fifth = CheckBox78.Checked

        My.Settings.auto_3_first_prize = TextBox71.Text
        My.Settings.auto_3_second_prize = TextBox72.Text
        My.Settings.auto_3_third_prize = TextBox73.Text
        My.Settings.auto_3_fourth_prize = TextBox74.Text
        My.Settings.auto_3_fifth_prize = TextBox75.Text

        My.Settings.auto_3_theme = ComboBox13.Text
        My.Settings.auto_3_file = TextBox70.Text


        My.Settings.auto_4_type = ComboBox14.Text
        My.Settings.auto_4_draw_first = CheckBox79.Checked
        My.Settings.auto_4_draw_second = CheckBox80.Checked
        My.Settings.auto_4_draw_third = CheckBox81.Checked
        My.Settings.auto_4_draw_fourth = CheckBox82.Checked
        My.Settings.auto_4_draw_fifth = CheckBox83.Checked

        My.Settings.auto_4_first_prize = TextBox77.Text
        My.Settings.auto_4_second_prize = TextBox78.Text
        My.Settings.auto_4_third_prize = TextBox79.Text
        My.Settings.auto_4_fourth_prize = TextBox80.Text
        My.Settings.auto_4_fifth_prize = TextBox81.Text

        My.Settings.auto_4_theme = ComboBox15.Text
        My.Settings.auto_4_file = TextBox76.Text

        My.Settings.pause_winner = CheckBox6.Checked

        ' Defaults go back into the text boxes themselves, so the form shows what was saved. Only
        ' a truly empty box is defaulted; a box holding a single space is saved as it is.
        ' TextBox21's default reaches settings only in the registered branch further down.
        If TextBox14.Text = "" Then TextBox14.Text = "20"
        If TextBox15.Text = "" Then TextBox15.Text = "10"
        If TextBox19.Text = "" Then TextBox19.Text = "0"
        If TextBox22.Text = "" Then TextBox22.Text = "0"
        If TextBox23.Text = "" Then TextBox23.Text = "6"
        If TextBox21.Text = "" Then TextBox21.Text = "15"

        My.Settings.lms_draws = TextBox14.Text
        My.Settings.countdown = TextBox15.Text
        My.Settings.saver_secs = TextBox19.Text
        My.Settings.auto_min = TextBox22.Text
        My.Settings.pause_secs = TextBox23.Text

        My.Settings.win_panel = CheckBox43.Checked
        My.Settings.full_screen = CheckBox63.Checked
        My.Settings.lms_name = CheckBox44.Checked
        My.Settings.fill_rows = CheckBox45.Checked
        My.Settings.lms_exclude = CheckBox46.Checked
        My.Settings.lms_pause_win = CheckBox62.Checked
        My.Settings.use_web_random = CheckBox84.Checked

        ' Unlike the fields above, lms_delay gets no default, so an empty box is stored as empty
        ' text.
        My.Settings.lms_delay = TextBox82.Text
        My.Settings.lms_fullscreen = CheckBox86.Checked

        ' bingo interface display order

        My.Settings.bingo_p1 = TextBox33.Text
        ' Each lingo setting below is filled from the control of the same name, lingo01 to
        ' lingo90, one to one.
        My.Settings.bingo_p2 = TextBox34.Text

        My.Settings.lingo01 = lingo01.Text
        My.Settings.lingo02 = lingo02.Text
        My.Settings.lingo03 = lingo03.Text
        My.Settings.lingo04 = lingo04.Text
        My.Settings.lingo05 = lingo05.Text
        My.Settings.lingo06 = lingo06.Text
        My.Settings.lingo07 = lingo07.Text
        My.Settings.lingo08 = lingo08.Text
        My.Settings.lingo09 = lingo09.Text
        My.Settings.lingo10 = lingo10.Text
        My.Settings.lingo11 = lingo11.Text
        My.Settings.lingo12 = lingo12.Text
        My.Settings.lingo13 = lingo13.Text
        My.Settings.lingo14 = lingo14.Text
        My.Settings.lingo15 = lingo15.Text
        My.Settings.lingo16 = lingo16.Text
        My.Settings.lingo17 = lingo17.Text
        My.Settings.lingo18 = lingo18.Text
        My.Settings.lingo19 = lingo19.Text
        My.Settings.lingo20 = lingo20.Text
        My.Settings.lingo21 = lingo21.Text
        My.Settings.lingo22 = lingo22.Text
        My.Settings.lingo23 = lingo23.Text
        My.Settings.lingo24 = lingo24.Text
        My.Settings.lingo25 = lingo25.Text
        My.Settings.lingo26 = lingo26.Text
        My.Settings.lingo27 = lingo27.Text
        My.Settings.lingo28 = lingo28.Text
        My.Settings.lingo29 = lingo29.Text
        My.Settings.lingo30 = lingo30.Text
        My.Settings.lingo31 = lingo31.Text
        My.Settings.lingo32 = lingo32.Text
        My.Settings.lingo33 = lingo33.Text
        My.Settings.lingo34 = lingo34.Text
        My.Settings.lingo35 = lingo35.Text
        My.Settings.lingo36 = lingo36.Text
        My.Settings.lingo37 = lingo37.Text
        My.Settings.lingo38 = lingo38.Text
        My.Settings.lingo39 = lingo39.Text
        My.Settings.lingo40 = lingo40.Text
        My.Settings.lingo41 = lingo41.Text
        My.Settings.lingo42 = lingo42.Text
        My.Settings.lingo43 = lingo43.Text
        My.Settings.lingo44 = lingo44.Text
        My.Settings.lingo45 = lingo45.Text
        My.Settings.lingo46 = lingo46.Text
        My.Settings.lingo47 = lingo47.Text
        My.Settings.lingo48 = lingo48.Text
        My.Settings.lingo49 = lingo49.Text
        My.Settings.lingo50 = lingo50.Text
        My.Settings.lingo51 = lingo51.Text
        My.Settings.lingo52 = lingo52.Text
        My.Settings.lingo53 = lingo53.Text
        My.Settings.lingo54 = lingo54.Text
        My.Settings.lingo55 = lingo55.Text
        My.Settings.lingo56 = lingo56.Text
        My.Settings.lingo57 = lingo57.Text
        My.Settings.lingo58 = lingo58.Text
        My.Settings.lingo59 = lingo59.Text
        My.Settings.lingo60 = lingo60.Text
        My.Settings.lingo61 = lingo61.Text
        My.Settings.lingo62 = lingo62.Text
        My.Settings.lingo63 = lingo63.Text
        My.Settings.lingo64 = lingo64.Text
        My.Settings.lingo65 = lingo65.Text
        My.Settings.lingo66 = lingo66.Text
        My.Settings.lingo67 = lingo67.Text
        My.Settings.lingo68 = lingo68.Text
        My.Settings.lingo69 = lingo69.Text
        My.Settings.lingo70 = lingo70.Text
        My.Settings.lingo71 = lingo71.Text
        My.Settings.lingo72 = lingo72.Text
        My.Settings.lingo73 = lingo73.Text
        My.Settings.lingo74 = lingo74.Text
        My.Settings.lingo75 = lingo75.Text
        My.Settings.lingo76 = lingo76.Text
        My.Settings.lingo77 = lingo77.Text
        My.Settings.lingo78 = lingo78.Text
        My.Settings.lingo79 = lingo79.Text
        My.Settings.lingo80 = lingo80.Text
        My.Settings.lingo81 = lingo81.Text
        My.Settings.lingo82 = lingo82.Text
        My.Settings.lingo83 = lingo83.Text
        My.Settings.lingo84 = lingo84.Text
        My.Settings.lingo85 = lingo85.Text
        My.Settings.lingo86 = lingo86.Text
        My.Settings.lingo87 = lingo87.Text
        My.Settings.lingo88 = lingo88.Text
        My.Settings.lingo89 = lingo89.Text
        My.Settings.lingo90 = lingo90.Text

        My.Settings.bingo_speed = CheckBox48.Checked
        My.Settings.ofbword = TextBox35.Text
        My.Settings.mega_raffle = CheckBox85.Checked

        ' If neither ball-count radio button is checked, bingo_ball is left unchanged rather than
        ' reset.
        If RadioButton7.Checked = True Then
            My.Settings.bingo_ball = 75
        ElseIf RadioButton8.Checked = True Then
            My.Settings.bingo_ball = 90
        End If

        ' This overrides the lms_exclude value written from CheckBox46 earlier. That assignment
        ' must stay before this block, or a blank list could be saved with exclusion still on.
        If Trim(TextBox38.Text) = "" Then
            My.Settings.lms_exclude = False
            My.Settings.lms_excl_nums = ""
        Else
            My.Settings.lms_excl_nums = Trim(TextBox38.Text)
        End If

        ' Unlike the other lists, lms_pause has no checkbox of its own: it is True exactly when
        ' the sequence box has non-blank text.
        If Trim(TextBox24.Text) = "" Then
            My.Settings.lms_pause = False
            My.Settings.lms_pause_seq = ""
        Else
            My.Settings.lms_pause = True
            ' Wrapping the text in commas puts a comma on both sides of every entry, first and
            ' last included. For example "3,7" is stored as ",3,7,", so ",3," matches the entry 3
            ' but not 13. Spaces inside are kept, so "3, 7" becomes ",3, 7,".
            My.Settings.lms_pause_seq = "," + Trim(TextBox24.Text) + ","
        End If

        '' windows panel style graphic display

        If RadioWP1.Checked Then
            ' RadioWP1 to RadioWP6 map to codes 1 to 6, and the final Else gives 7 for any other
            ' state, including no button checked.
            My.Settings.win_disp = 1
        ElseIf RadioWP2.Checked Then
            My.Settings.win_disp = 2
        ElseIf RadioWP3.Checked Then
            My.Settings.win_disp = 3
        ElseIf RadioWP4.Checked Then
            My.Settings.win_disp = 4
        ElseIf RadioWP5.Checked Then
            My.Settings.win_disp = 5
        ElseIf RadioWP6.Checked Then
            My.Settings.win_disp = 6
        Else
            My.Settings.win_disp = 7
        End If

        If RadioButton4.Checked Then
            ' num_size is 1 for RadioButton4 and 3 for RadioButton6. Any other state, including
            ' neither checked, falls through to 2.
            My.Settings.num_size = 1
        ElseIf RadioButton6.Checked Then
            My.Settings.num_size = 3
        Else
            My.Settings.num_size = 2
        End If
        My.Settings.prize_px = TextBox83.Text

        My.Settings.bg_default = CheckBox49.Checked
        ' The main form's background changes at once rather than waiting for a restart. With the
        ' default box checked, the theme text picks a built-in image; "Lawn Bowls" and "Aussie
        ' Rules" have their own, and every other theme gets the general one.
        If CheckBox49.Checked Then
            If ComboBox1.Text = "Lawn Bowls" Then
                main.BackgroundImage = My.Resources.bowls
            ElseIf ComboBox1.Text = "Aussie Rules" Then
                main.BackgroundImage = My.Resources.aussie
            Else
                main.BackgroundImage = My.Resources.background
            End If
        Else
            ' This reads back_image from settings, which was assigned from TextBox16 near the top,
            ' so that assignment must come before this block. A path to a file that does not exist
            ' clears the background to Nothing.
            If IO.File.Exists(My.Settings.back_image) Then
                ' Image.FromFile keeps the file open, so a copy is shown and the loaded image is
                ' disposed straight away, along with the image it replaces.
                Dim oldBack As Image = main.BackgroundImage
                Dim loadedBack As Image = Image.FromFile(My.Settings.back_image)
                main.BackgroundImage = New Bitmap(loadedBack)
                loadedBack.Dispose()
                If oldBack IsNot Nothing Then oldBack.Dispose()
            Else
                main.BackgroundImage = Nothing
            End If
        End If


        ' Sponsor, advert, card and colour settings are saved and applied only when REGKEY is set.
        ' Otherwise they keep their previous stored values.
        If My.Settings.REGKEY Then

            ' An existing file path is loaded through ImageLocation, an empty box restores the
            ' built-in registered sponsor picture, and a non-empty path that does not exist leaves
            ' no picture. sponsor_image is saved from the same box below whichever case applies.
            If IO.File.Exists(TextBox17.Text) Then
                main.PictureBox3.ImageLocation = TextBox17.Text
            ElseIf TextBox17.Text = "" Then
                main.PictureBox3.Image = My.Resources.Registered_Sponsor
            Else
                main.PictureBox3.Image = Nothing
            End If

            My.Settings.bus_panel = CheckBox34.Checked
            My.Settings.bus_sml = CheckBox50.Checked

            My.Settings.text_colour = ComboBox2.Text
            My.Settings.back_colour = ComboBox3.Text
            My.Settings.card_image = TextBox18.Text
            My.Settings.advert_file = TextBox20.Text
            My.Settings.advert_off = CheckBox87.Checked
            My.Settings.show_win = CheckBox88.Checked

            ' The advert banner and its timer are switched together, so the advert is either fully
            ' shown or fully hidden.
            If My.Settings.advert_off Then
                main.Label1.Visible = False
                main.Timer1.Enabled = False
            Else
                main.Label1.Visible = True
                main.Timer1.Enabled = True
            End If

            ' advert_file is assigned from this box before readAdvert is called. When the file is
            ' missing, the banner text is set to two spaces instead.
            If IO.File.Exists(TextBox20.Text) Then
                Call main.readAdvert()
            Else
                main.txtAdvert = "  "
            End If

            My.Settings.sponsor_image = TextBox17.Text
            ' TextBox21 was defaulted to "15" above when empty, so wait_secs is never stored as
            ' empty here.
            My.Settings.wait_secs = TextBox21.Text
            My.Settings.bus_card1 = TextBox25.Text
            My.Settings.bus_card2 = TextBox28.Text
            My.Settings.bus_card3 = TextBox30.Text
            My.Settings.bus_card4 = TextBox32.Text
            My.Settings.bus_card5 = TextBox26.Text
            My.Settings.bus_card6 = TextBox27.Text
            My.Settings.bus_card7 = TextBox29.Text
            My.Settings.bus_card8 = TextBox31.Text
        Else
            ' For an unregistered copy, the banner text and generic sponsor picture are fixed, and
            ' bus_panel is forced off whatever CheckBox34 shows.
            main.txtAdvert = " .... register CLUB RAFFLE to gain access to change this banner to promote your sponsors .... to get a copy of CLUB RAFFLE visit www.drawsoft.example ...."
            main.PictureBox3.Image = My.Resources.Generic_Sponsor
            My.Settings.bus_panel = False
        End If

        ' All assignments above change only the in-memory settings. This call writes them out, so
        ' cancelling or closing the form any other way loses them.
        My.Settings.Save()


        Me.Close()

    End Sub

    ' Cancel closes without saving, as in megaRaffle: its DialogResult alone closes nothing on a
    ' window opened with Show().
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
End Class
