' Drives the raffle main window through its buttons and timers, and checks the shown places, the
' results box, the saved recovery settings and the spoken text for the members draw, the numbered
' raffle and last man standing. Each test first sets Settings, then opens the window with
' OpenMain, so the form reads those values as it loads. RunDraw and Tick step the window's timers
' by hand in place of a running clock. Answer is set before the action that raises the prompt it
' replies to, and Said and Spoken are read afterwards to check what was shown and heard.
Imports System.IO

Public Class MainWindowTests
    Inherits UiTest

    Private Shared ReadOnly Names As String() = {"Ann Lee", "Bob Ray", "Cy Young", "Di Moss", "Ed Hart"}

    Public Sub New()
        ' Fourth and fifth place are on, so all five place labels take part unless a test turns
        ' one off. With an empty lms_prefix, last man standing places show bare three-digit
        ' numbers such as "001".
        Settings.orig_draw_fourth = True
        Settings.orig_draw_fifth = True
        Settings.lms_prefix = ""
    End Sub

    ''' <summary>
    ''' Label8 to Label12 hold first to fifth place: Label8 is the one announced as the winner and
    ''' Label12 as fifth place.
    ''' </summary>
    Private Shared Function Places(m As Global.Raffle.main) As String()
        Return {m.Label8.Text, m.Label9.Text, m.Label10.Text, m.Label11.Text, m.Label12.Text}
    End Function

    ''' <summary>Ticks the countdown, golfer and reveal timers, as they hand on to each other, until the draw ends.</summary>
    Private Shared Sub RunDraw(m As Global.Raffle.main)
        ' Only one enabled timer is ticked per pass, checked in this order. The loop stops once
        ' none is enabled, and the 1000 cap keeps a timer that never turns itself off from hanging
        ' the test.
        For i = 1 To 1000
            If m.Timer3.Enabled Then
                Tick(m.Timer3)
            ElseIf m.Timer2.Enabled Then
                Tick(m.Timer2)
            ElseIf m.Timer4.Enabled Then
                Tick(m.Timer4)
            Else
                Exit For
            End If
        Next
    End Sub

    Private Shared Function MembersFile() As String
        ' The five names go into the test's work folder, and orig_members_file points at that
        ' file, so each members draw reads exactly these names.
        Dim f = Path.Combine(Work, "members.txt")
        File.WriteAllLines(f, Names)
        Settings.orig_members_file = f
        Return f
    End Function

    <Fact>
    Public Sub MembersDrawRevealsFiveDistinctMembersAndSpeaksThem()
        MembersFile()
        Settings.out_of_bounds = 0
        Settings.countdown = 2
        Dim m = OpenMain()
        m.Button1.PerformClick()
        Assert.False(m.Button3.Enabled)
        RunDraw(m)
        ' Sorting both sides ignores the random order and checks that each name fills exactly one
        ' of the five places.
        Assert.Equal(Names.OrderBy(Function(x) x), Places(m).OrderBy(Function(x) x))
        Assert.True(m.Label8.Visible AndAlso m.Label12.Visible)
        Assert.True(m.Button3.Enabled)
        Dim said = Spoken.ToString()
        ' A countdown of 2 speaks "2" and then "1" on separate lines. Carriage returns are removed
        ' so the check holds whatever line ending the output uses.
        Assert.Contains("2" & vbLf & "1" & vbLf, said.Replace(vbCr, ""))
        Assert.Contains("Fifth place goes to, , " & m.Label12.Text, said)
        ' In the normal order, fifth place is announced before the winner.
        Assert.True(said.IndexOf("Fifth place") < said.IndexOf("And the winner is, , " & m.Label8.Text))
    End Sub

    <Fact>
    Public Sub MembersDrawPadsTheListWithOutOfBoundsSlots()
        MembersFile()
        ' Places are filled as soon as the button is clicked, so no timers are ticked here. The
        ' test expects at least one "Out Of Bounds" slot, while the real names that do appear stay
        ' distinct.
        Settings.out_of_bounds = 95
        Dim m = OpenMain()
        m.Button1.PerformClick()
        Assert.Contains("Out Of Bounds", Places(m))
        Assert.All(Places(m), Sub(p) Assert.True(p = "Out Of Bounds" OrElse Names.Contains(p)))
        Assert.Equal(Places(m).Where(Function(p) p <> "Out Of Bounds").Count(), Places(m).Where(Function(p) p <> "Out Of Bounds").Distinct().Count())
    End Sub

    <Fact>
    Public Sub MembersDrawInReverseWithAPrizeOffRevealsTheWinnerFirstAndSkipsThatPlace()
        MembersFile()
        Settings.out_of_bounds = 0
        Settings.countdown = 1
        ' Reverse order with fifth place off: the winner is spoken before fourth place, and
        ' Label12 stays hidden and silent.
        Settings.reverse = True
        Settings.orig_draw_fifth = False
        Dim m = OpenMain()
        m.Button1.PerformClick()
        RunDraw(m)
        Assert.True(m.Label8.Visible AndAlso m.Label11.Visible)
        Assert.False(m.Label12.Visible)
        Dim said = Spoken.ToString()
        Assert.True(said.IndexOf("And the winner is, , " & m.Label8.Text) < said.IndexOf("Fourth place goes to, , " & m.Label11.Text))
        Assert.DoesNotContain("Fifth place", said)
        Assert.True(m.Button1.Enabled)
    End Sub

    <Fact>
    Public Sub MembersDrawWithoutItsFileShowsTheErrorAndDrawsNothing()
        ' The file named here is never created, so the draw has no members file to read.
        Settings.orig_members_file = Path.Combine(Work, "none.txt")
        Dim m = OpenMain()
        Answer("OK")
        m.Button1.PerformClick()
        Assert.Contains(Said, Function(t) t.Contains("not provided a valid list of members"))
        ' After the error, the countdown timer is not started and the draw button is usable again.
        Assert.False(m.Timer3.Enabled)
        Assert.True(m.Button1.Enabled)
    End Sub

    <Fact>
    Public Sub RaffleRevealsFiveDistinctNumbersOfTheRangeWithThePrefix()
        ' The range 1 to 5 gives exactly five numbers for five places, so each number must appear
        ' once. The prefix is joined with a dash, as in "R-1".
        Settings.rd_start_1 = 1
        Settings.rd_last_1 = 5
        Settings.rd_pre_1 = "R"
        Settings.countdown = 1
        Dim m = OpenMain()
        m.Button3.PerformClick()
        ' The places are filled on the click, before any timer runs. RunDraw only reveals them.
        Assert.Equal({"R-1", "R-2", "R-3", "R-4", "R-5"}, Places(m).OrderBy(Function(x) x))
        RunDraw(m)
        Assert.True(m.Label8.Visible)
        Assert.Contains("And the winner is, , " & m.Label8.Text, Spoken.ToString())
    End Sub

    <Fact>
    Public Sub RaffleAndLastManStandingWithTooFewNumbersShowTheErrorAndRevealNothing()
        Settings.rd_start_1 = 1
        ' Four numbers cannot fill five places. Both the raffle and last man standing use this
        ' range, so the same message is expected twice.
        Settings.rd_last_1 = 4
        Settings.lms_start = 1
        Settings.lms_last = 4
        Dim m = OpenMain()
        Answer("OK")
        m.Button3.PerformClick()
        Assert.Contains(Said, Function(t) t.Contains("not provided sufficient numbers"))
        Assert.False(m.Timer3.Enabled)
        Assert.True(m.Button3.Enabled)
        m.Button2.PerformClick()
        Assert.Equal(2, Said.Where(Function(t) t.Contains("not provided sufficient numbers")).Count())
        Assert.False(m.Button5.Visible)
        Assert.True(m.Button2.Enabled)
    End Sub

    Private Shared Function Grid(m As Global.Raffle.main) As IEnumerable(Of Label)
        Return m.FlowLayoutPanel2.Controls.OfType(Of Label)()
    End Function

    <Fact>
    Public Sub LastManStandingKnocksOutEveryNumberPausesAndNamesThePlaces()
        Settings.lms_start = 1
        Settings.lms_last = 10
        Settings.lms_draws = 4
        Settings.orig_draw_third = False
        Dim m = OpenMain()
        m.Button2.PerformClick()
        ' The saved order ends with a ';', which TrimEnd removes so Split does not leave an empty
        ' last item.
        Dim order = Settings.recover_rlms.TrimEnd(";"c).Split(";"c)
        Assert.Equal(Enumerable.Range(1, 10).Select(Function(n) n.ToString()), order.OrderBy(Function(x) CInt(x)))
        Assert.Equal(Enumerable.Range(1, 10).Select(Function(n) n.ToString("000")), Grid(m).Where(Function(l) l.Visible).Select(Function(l) l.Text))
        ' The last five numbers knocked out become the places in reverse order. For example,
        ' order(9) goes to Label8 and order(5) to Label12.
        Assert.Equal(order.Skip(5).Reverse().Select(Function(n) CInt(n).ToString("000")), Places(m))
        ' recover is already True after the start click, so the knock-out order is kept in case
        ' the draw is not finished.
        Assert.True(Settings.recover)
        Assert.Equal("Start The Draw", m.Button5.Text)

        m.Button5.PerformClick()
        ' With lms_draws at 4, this many ticks knocks out four numbers, and then the draw pauses
        ' with its timer off.
        Tick(m.Timer5, 4 * 22)
        Assert.False(m.Timer5.Enabled)
        Assert.Equal("Continue", m.Button5.Text)
        Assert.Equal(4, Settings.recover_seqStart)
        ' Each knock-out adds a line "n :  NNN" to the results box; the fourth line holds
        ' order(3).
        Assert.Contains("4 :  " & CInt(order(3)).ToString("000"), m.TextBox1.Text)
        Assert.Equal(Color.Red, Grid(m).First(Function(l) l.Text = CInt(order(0)).ToString("000")).BackColor)

        m.Button5.PerformClick()
        Tick(m.Timer5, 4 * 22)
        m.Button5.PerformClick()
        ' After two pauses, eight numbers are out. This many ticks knocks out the last two and
        ' ends the draw.
        Tick(m.Timer5, 2 * 22 + 1)
        Assert.False(m.Timer5.Enabled)
        Assert.True(m.Label9.Visible)
        ' orig_draw_third is off, so third place stays hidden and is never spoken, while second
        ' place and the winner are.
        Assert.False(m.Label10.Visible)
        Assert.True(m.Label8.Visible)
        Dim said = Spoken.ToString()
        Assert.Contains("second place goes to, , " & m.Label9.Text, said)
        Assert.DoesNotContain("third place", said)
        Assert.Contains("And the winner is, , " & CInt(order(9)).ToString("000"), said)
        Assert.Equal(10, Grid(m).Count(Function(l) l.BackColor = Color.Red))
        Assert.True(m.Button1.Enabled)
    End Sub

    <Fact>
    Public Sub AnUnfinishedLastManStandingDrawIsResumedAtTheNextStart()
        Settings.lms_start = 1
        Settings.lms_last = 10
        Settings.recover = True
        ' The saved state marks two numbers as already out, 3 and 1, with seqStart 3. The places
        ' come from the last five in reverse: 7, 8, 6, 2, 9.
        Settings.recover_rlms = "3;1;4;10;5;9;2;6;8;7;"
        Settings.recover_seqStart = 3
        Settings.recover_seqLMS = 3
        Answer("Yes")
        Dim m = OpenMain()
        Assert.Contains(Said, Function(t) t.Contains("Would you like to continue the draw"))
        ' Environment.NewLine is replaced with vbCrLf so the comparison holds on any platform.
        Assert.Equal("1 :  003" & vbCrLf & "2 :  001" & vbCrLf, m.TextBox1.Text.Replace(Environment.NewLine, vbCrLf))
        Assert.Equal({"003", "001"}, Grid(m).Where(Function(l) l.BackColor = Color.Red).Select(Function(l) l.Text).OrderByDescending(Function(x) x))
        Assert.Equal({"007", "008", "006", "002", "009"}, Places(m))
        Assert.Equal("Continue", m.Button5.Text)

        m.Button5.PerformClick()
        ' One step of 22 ticks knocks out the third number in the saved order, 4. seqStart stays 3
        ' because no pause comes between.
        Tick(m.Timer5, 22)
        Assert.Contains("3 :  004", m.TextBox1.Text)
        Assert.Equal(3, Settings.recover_seqStart)
    End Sub

    <Fact>
    Public Sub ExitAsksThenClosesAndDropsTheUnfinishedDraw()
        Settings.recover = True
        ' recover is saved so the window sees it at load. The "No" answer declines to resume that
        ' draw.
        Settings.Save()
        Answer("No")
        Dim m = OpenMain()
        ' recover is set again after loading, so the check after exit looks at what the exit
        ' itself does.
        Settings.recover = True
        Answer("OK")
        m.SubClose.PerformClick()
        Assert.Contains(Said, Function(t) t.Contains("Are You Sure"))
        Assert.False(Settings.recover)
        Assert.False(m.Visible)
    End Sub

    <Fact>
    Public Sub ResultsToggleAndOptionsAboutAndHelpOpenTheirWindows()
        Dim m = OpenMain()
        m.Button7.PerformClick()
        Assert.True(m.TextBox1.Visible)
        m.Button7.PerformClick()
        Assert.False(m.TextBox1.Visible)
        m.Button4.PerformClick()
        m.About.PerformClick()
        m.Button6.PerformClick()
        ' Pump(100) runs before the open forms are read. The Options, About and Help windows are
        ' then looked up among Application.OpenForms.
        Pump(100)
        Dim open = Application.OpenForms.Cast(Of Form)().ToList()
        Assert.Contains(open, Function(f) TypeOf f Is Global.Raffle.fmOptions)
        Dim about = open.OfType(Of Global.Raffle.AboutBox1)().Single()
        Assert.Equal("Club Raffle", about.LabelProductName.Text)
        Assert.StartsWith("Version 2.0", about.LabelVersion.Text)
        Dim help = open.OfType(Of Global.Raffle.fmHelp)().Single()
        Assert.Equal("Help", help.Text)
        Assert.Contains("Start The Draw", help.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub TheBannerScrollsTheAdvertAndStartsAgainAfterItsEnd()
        Dim m = OpenMain()
        Dim advert = m.txtAdvert
        Assert.Contains("register CLUB RAFFLE", advert)
        Dim f = Path.Combine(Work, "advert.txt")
        File.WriteAllText(f, "ABCD")
        Settings.advert_file = f
        ' readAdvert reloads the banner from advert_file, replacing the built-in advert checked
        ' above.
        m.readAdvert()
        Tick(m.Timer1)
        Assert.Equal("ABCD", m.Label1.Text)
        Tick(m.Timer1)
        Assert.Equal("BCDA", m.Label1.Text)
        ' Each tick moves the first character to the end: BCDA, CDAB, DABC, then back to ABCD
        ' after the third of these ticks.
        Tick(m.Timer1, 3)
        Assert.Equal("ABCD", m.Label1.Text)
    End Sub
End Class
