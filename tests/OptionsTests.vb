' Opens the Options and Mega Raffle windows through their My.Forms default instances, changes
' their controls, and checks the Settings written by Save, Set All To Default and Cancel. After a
' save, Settings.Reload is called so the checks see stored values rather than values held in
' memory. Other tests check the validation in the same window: number boxes turn red, key presses
' are refused, prize tick boxes keep a run starting at first, and the prize size box is enabled or
' disabled.
Imports System.Drawing
Imports System.Reflection

''' <summary>
''' The Options window, opened as the main window's Options button does (fmOptions.Show() on the
''' default instance), and Mega Raffle opened from its Configure button.
''' </summary>
Public Class OptionsTests
    Inherits UiTest

    Private Shared Function Open() As Global.Raffle.fmOptions
        ' The default instance is created again once an earlier one has been disposed, so each
        ' Open after a close gets a fresh form that reads the current Settings.
        Dim f = Global.Raffle.My.MyProject.Forms.fmOptions
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub SaveStoresTheBoxesWithTheirDefaultsAndOpeningAgainShowsThem()
        Dim main = Global.Raffle.My.MyProject.Forms.main
        ' Clearing both images lets the test see that saving loads them back into the main window.
        main.BackgroundImage = Nothing
        main.PictureBox3.Image = Nothing
        Settings.lms_draws = 5
        Dim f = Open()
        Assert.Equal("5", f.TextBox14.Text)
        f.TextBox2.Text = "Meat tray"
        ' An empty box is saved as 20 for lms_draws. The pause list "3,7" is stored as ",3,7," and
        ' shown again without the outer commas. " 4,9 " is stored trimmed.
        f.TextBox14.Text = ""
        f.TextBox24.Text = "3,7"
        ' CheckBox47 is ticked while TextBox39 holds only spaces. After saving, the test expects
        ' rd_excl_1 to be False and the box to open unticked.
        f.CheckBox47.Checked = True
        f.TextBox39.Text = "  "
        f.TextBox38.Text = " 4,9 "
        f.RadioWP5.Checked = True
        f.Button1.PerformClick()
        Assert.True(f.IsDisposed)
        Settings.Reload()
        Assert.Equal("Meat tray", Settings.orig_first_prize)
        Assert.Equal(20, Settings.lms_draws)
        Assert.True(Settings.lms_pause)
        Assert.Equal(",3,7,", Settings.lms_pause_seq)
        Assert.False(Settings.rd_excl_1)
        Assert.Equal("4,9", Settings.lms_excl_nums)
        Assert.Equal(5, Settings.win_disp)
        Assert.NotNull(main.BackgroundImage)
        Assert.NotNull(main.PictureBox3.Image)
        f = Open()
        Assert.Equal("Meat tray", f.TextBox2.Text)
        Assert.Equal("20", f.TextBox14.Text)
        Assert.Equal("3,7", f.TextBox24.Text)
        Assert.False(f.CheckBox47.Checked)
        Assert.True(f.RadioWP5.Checked)
    End Sub

    <Fact>
    Public Sub SetAllToDefaultResetsSavesAndCloses()
        Settings.orig_first_prize = "Ham"
        Settings.rd_last_1 = 99
        Dim f = Open()
        ' Set All To Default restores "$500" and 500 for the range end, saves them and closes the
        ' window, so they also survive Reload.
        f.Button10.PerformClick()
        Assert.True(f.IsDisposed)
        Settings.Reload()
        Assert.Equal("$500", Settings.orig_first_prize)
        Assert.Equal(500, Settings.rd_last_1)
        Assert.Equal("500", Open().TextBox10.Text)
    End Sub

    <Fact>
    Public Sub CancelClosesWithoutSaving()
        Dim f = Open()
        f.TextBox2.Text = "Changed"
        ' Cancel disposes the window without saving, so the prize stays at its default and
        ' reopening shows that value again.
        f.Button5.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.Equal("$500", Settings.orig_first_prize)
        Assert.Equal("$500", Open().TextBox2.Text)
    End Sub

    <Fact>
    Public Sub NumberBoxesTurnRedOnABadRangeAndRefuseLetters()
        Dim f = Open()
        f.TextBox7.Text = "96"
        Assert.Equal(Color.Red, f.TextBox7.BackColor)
        ' An emptied box is filled with "0" and turns white again.
        f.TextBox7.Text = ""
        Assert.Equal("0", f.TextBox7.Text)
        Assert.Equal(Color.White, f.TextBox7.BackColor)
        f.TextBox7.Text = "5a"
        Assert.Equal(Color.Red, f.TextBox7.BackColor)
        ' LMS numbers: the span may not pass 999, nor the last number 1000
        f.TextBox12.Text = "1"
        ' With start 1, a last number of 1001 is out of bounds and 1000 is allowed. Then start 0
        ' gives a span of 1000, which is over 999. Both boxes of the pair always change colour
        ' together.
        f.TextBox11.Text = "1001"
        Assert.Equal({Color.Red, Color.Red}, {f.TextBox11.BackColor, f.TextBox12.BackColor})
        f.TextBox11.Text = "1000"
        Assert.Equal({Color.White, Color.White}, {f.TextBox11.BackColor, f.TextBox12.BackColor})
        f.TextBox12.Text = "0"
        Assert.Equal({Color.Red, Color.Red}, {f.TextBox11.BackColor, f.TextBox12.BackColor})
        ' text that is not a number
        f.TextBox11.Text = "500"
        f.TextBox12.Text = "1a"
        Assert.Equal({Color.Red, Color.Red}, {f.TextBox11.BackColor, f.TextBox12.BackColor})
        ' raffle range 1: start after last
        f.TextBox10.Text = "7"
        ' TextBox9 is the start of range 1 and TextBox10 its end, so start 8 with end 7 marks both
        ' boxes red.
        f.TextBox9.Text = "8"
        Assert.Equal({Color.Red, Color.Red}, {f.TextBox9.BackColor, f.TextBox10.BackColor})
        f.TextBox10.Text = "8"
        Assert.Equal({Color.White, Color.White}, {f.TextBox9.BackColor, f.TextBox10.BackColor})
        f.TextBox9.Text = "8a"
        Assert.Equal({Color.Red, Color.Red}, {f.TextBox9.BackColor, f.TextBox10.BackColor})
        Assert.Equal({True, False}, {Refused(f.TextBox40, "a"c), Refused(f.TextBox40, "5"c)})
        Assert.Equal({True, False}, {Refused(f.TextBox24, " "c), Refused(f.TextBox24, ","c)})
    End Sub

    ''' <summary>A key pressed in the box, through its KeyPress event: True when the box refuses it.</summary>
    Private Shared Function Refused(box As TextBox, key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        ' OnKeyPress is protected, so it is called by reflection to raise the box's KeyPress
        ' handlers. A handler that sets Handled refuses the key.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {e})
        Return e.Handled
    End Function

    <Fact>
    Public Sub PrizeTierBoxesKeepASingleRunFromFirst()
        Dim f = Open()
        Dim tiers = {f.CheckBox1, f.CheckBox2, f.CheckBox3, f.CheckBox4, f.CheckBox5, f.CheckBox85}
        ' Ticking a later box also ticks every box before it. Unticking a box also unticks every
        ' box after it. Unticking the first box clears them all.
        f.CheckBox1.Checked = False
        f.CheckBox3.Checked = True
        Assert.Equal("111000", Ticks(tiers))
        f.CheckBox1.Checked = False
        Assert.Equal("000000", Ticks(tiers))
        f.CheckBox2.Checked = True
        Assert.Equal("110000", Ticks(tiers))
        f.CheckBox5.Checked = True
        f.CheckBox85.Checked = True
        Assert.Equal("111111", Ticks(tiers))
        f.CheckBox4.Checked = False
        Assert.Equal("111000", Ticks(tiers))
        ' scheduled draws 3 and 4
        Dim auto3 = {f.CheckBox74, f.CheckBox75, f.CheckBox76, f.CheckBox77, f.CheckBox78}
        f.CheckBox74.Checked = False
        f.CheckBox76.Checked = True
        Assert.Equal("11100", Ticks(auto3))
        f.CheckBox74.Checked = False
        Assert.Equal("00000", Ticks(auto3))
        f.CheckBox75.Checked = True
        Assert.Equal("11000", Ticks(auto3))
        f.CheckBox78.Checked = True
        Assert.Equal("11111", Ticks(auto3))
        f.CheckBox77.Checked = False
        Assert.Equal("11100", Ticks(auto3))
        Dim auto4 = {f.CheckBox79, f.CheckBox80, f.CheckBox81, f.CheckBox82, f.CheckBox83}
        f.CheckBox79.Checked = False
        ' Ticking the last box fills the whole run. Unticking the fourth box clears the fourth and
        ' fifth.
        f.CheckBox83.Checked = True
        Assert.Equal("11111", Ticks(auto4))
        f.CheckBox82.Checked = False
        Assert.Equal("11100", Ticks(auto4))
        f.CheckBox79.Checked = False
        f.CheckBox81.Checked = True
        Assert.Equal("11100", Ticks(auto4))
    End Sub

    Private Shared Function Ticks(boxes As CheckBox()) As String
        Return String.Concat(boxes.Select(Function(b) If(b.Checked, "1", "0")))
    End Function

    <Fact>
    Public Sub PrizeSizeBoxIsOffForTheOffAndXSPanelWidths()
        Settings.win_disp = 1
        Dim f = Open()
        Assert.False(f.TextBox83.Enabled)
        ' The test expects the box to be disabled for win_disp 1 and for RadioWP2, and enabled for
        ' RadioWP3.
        f.RadioWP3.Checked = True
        Assert.True(f.TextBox83.Enabled)
        f.RadioWP2.Checked = True
        Assert.False(f.TextBox83.Enabled)
    End Sub

    <Fact>
    Public Sub MegaRaffleSavesItsPlacesAndCancelDropsEdits()
        Dim f = Open()
        f.Button23.PerformClick()
        Dim m = Global.Raffle.My.MyProject.Forms.megaRaffle
        Assert.True(m.Visible)
        ' Ticking the fourth place box also ticks the earlier places, so mr_6 to mr_9 are saved as
        ' on. With those four places on, mr_prizes is expected to be 9.
        m.CheckBox4.Checked = True
        m.TextBox1.Text = "Wine"
        m.Button1.PerformClick()
        Assert.True(m.IsDisposed)
        Settings.Reload()
        Assert.Equal(9, Settings.mr_prizes)
        Assert.Equal({True, True, True, True, False}, {Settings.mr_6, Settings.mr_7, Settings.mr_8, Settings.mr_9, Settings.mr_10})
        Assert.Equal("Wine", Settings.mr_6_prize)

        f.Button23.PerformClick()
        m = Global.Raffle.My.MyProject.Forms.megaRaffle
        m.CheckBox1.Checked = False
        m.TextBox1.Text = "Beer"
        ' Button5 closes the window without saving, so the unticked place and "Beer" are dropped.
        m.Button5.PerformClick()
        Assert.True(m.IsDisposed)
        Assert.Equal(9, Settings.mr_prizes)
        Assert.Equal("Wine", Settings.mr_6_prize)

        ' a gap in the saved places is filled in on opening: 11th on brings 10th on
        Settings.mr_11 = True
        f.Button23.PerformClick()
        m = Global.Raffle.My.MyProject.Forms.megaRaffle
        Assert.Equal({True, True, False}, {m.CheckBox5.Checked, m.CheckBox6.Checked, m.CheckBox7.Checked})
        Assert.Equal("Wine", m.TextBox1.Text)
    End Sub
End Class
