''' <summary>
''' Lets the user pick how many prizes a raffle offers, from 6 up to 50, and name each prize,
''' keeping the choices in application settings. Forty-five check boxes pair with forty-five text
''' boxes: box and text box number n stand for prize n + 5 and for the settings mr_(n+5) and
''' mr_(n+5)_prize. Load copies those settings into the controls. Button1 copies the controls back,
''' derives the prize count into mr_prizes, saves and closes, while Button5 closes without saving.
''' The CheckedChanged handlers link each box to its neighbours, so the checked boxes always form
''' one unbroken run starting at CheckBox1, and that lets the count be read from the highest checked
''' box.
''' </summary>
Public Class megaRaffle
    ''' <summary>
    ''' Holds the count that Button1 derives and writes to mr_prizes. The code only ever assigns it
    ''' a value from 6 to 50. It therefore stays 0 until a Button1 click finds a checked box, and it
    ''' is not reset between clicks on the same instance.
    ''' </summary>
    Dim no_of_prizes As Integer = 0
    ''' <summary>
    ''' Closes the form without writing anything, so edits made since Load never reach settings and
    ''' the stored values stay as they were.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Commits the form in a fixed order: every flag and prize name goes into settings first, the
    ''' prize count is derived next, and Save runs only after both, so the count and the flags reach
    ''' storage together. Under On Error Resume Next a failing line passes control to the next one.
    ''' A failure on one setting therefore still leaves the others written, and the form still
    ''' closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        ' CheckBox1 maps to mr_6 and each later box to the setting one higher, ending with
        ' CheckBox45 at mr_50. This offset of 5 must match the copy in Load and the count chain
        ' below, or flags and counts would refer to different prizes.
        My.Settings.mr_6 = CheckBox1.Checked
        My.Settings.mr_7 = CheckBox2.Checked
        My.Settings.mr_8 = CheckBox3.Checked
        My.Settings.mr_9 = CheckBox4.Checked
        My.Settings.mr_10 = CheckBox5.Checked
        My.Settings.mr_11 = CheckBox6.Checked
        My.Settings.mr_12 = CheckBox7.Checked
        My.Settings.mr_13 = CheckBox8.Checked
        My.Settings.mr_14 = CheckBox9.Checked
        My.Settings.mr_15 = CheckBox10.Checked
        My.Settings.mr_16 = CheckBox11.Checked
        My.Settings.mr_17 = CheckBox12.Checked
        My.Settings.mr_18 = CheckBox13.Checked
        My.Settings.mr_19 = CheckBox14.Checked
        My.Settings.mr_20 = CheckBox15.Checked
        My.Settings.mr_21 = CheckBox16.Checked
        My.Settings.mr_22 = CheckBox17.Checked
        My.Settings.mr_23 = CheckBox18.Checked
        My.Settings.mr_24 = CheckBox19.Checked
        My.Settings.mr_25 = CheckBox20.Checked
        My.Settings.mr_26 = CheckBox21.Checked
        My.Settings.mr_27 = CheckBox22.Checked
        My.Settings.mr_28 = CheckBox23.Checked
        My.Settings.mr_29 = CheckBox24.Checked
        My.Settings.mr_30 = CheckBox25.Checked
        My.Settings.mr_31 = CheckBox26.Checked
        My.Settings.mr_32 = CheckBox27.Checked
        My.Settings.mr_33 = CheckBox28.Checked
        My.Settings.mr_34 = CheckBox29.Checked
        My.Settings.mr_35 = CheckBox30.Checked
        My.Settings.mr_36 = CheckBox31.Checked
        My.Settings.mr_37 = CheckBox32.Checked
        My.Settings.mr_38 = CheckBox33.Checked
        My.Settings.mr_39 = CheckBox34.Checked
        My.Settings.mr_40 = CheckBox35.Checked
        My.Settings.mr_41 = CheckBox36.Checked
        My.Settings.mr_42 = CheckBox37.Checked
        My.Settings.mr_43 = CheckBox38.Checked
        My.Settings.mr_44 = CheckBox39.Checked
        My.Settings.mr_45 = CheckBox40.Checked
        My.Settings.mr_46 = CheckBox41.Checked
        My.Settings.mr_47 = CheckBox42.Checked
        My.Settings.mr_48 = CheckBox43.Checked
        My.Settings.mr_49 = CheckBox44.Checked
        ' Flags are stored exactly as the boxes show them. The handlers keep the boxes contiguous,
        ' so the stored flags also form an unbroken run of True values from mr_6 upward.
        My.Settings.mr_50 = CheckBox45.Checked

        ' Names are stored for all 45 slots whether or not their box is checked, so text typed
        ' into an unchecked slot comes back on the next Load. Nothing here trims, checks or limits
        ' the text.
        My.Settings.mr_6_prize = TextBox1.Text
        My.Settings.mr_7_prize = TextBox2.Text
        My.Settings.mr_8_prize = TextBox3.Text
        My.Settings.mr_9_prize = TextBox4.Text
        My.Settings.mr_10_prize = TextBox5.Text
        My.Settings.mr_11_prize = TextBox6.Text
        My.Settings.mr_12_prize = TextBox7.Text
        My.Settings.mr_13_prize = TextBox8.Text
        My.Settings.mr_14_prize = TextBox9.Text
        My.Settings.mr_15_prize = TextBox10.Text
        My.Settings.mr_16_prize = TextBox11.Text
        My.Settings.mr_17_prize = TextBox12.Text
        My.Settings.mr_18_prize = TextBox13.Text
        My.Settings.mr_19_prize = TextBox14.Text
        My.Settings.mr_20_prize = TextBox15.Text
        My.Settings.mr_21_prize = TextBox16.Text
        My.Settings.mr_22_prize = TextBox17.Text
        My.Settings.mr_23_prize = TextBox18.Text
        My.Settings.mr_24_prize = TextBox19.Text
        My.Settings.mr_25_prize = TextBox20.Text
        My.Settings.mr_26_prize = TextBox21.Text
        My.Settings.mr_27_prize = TextBox22.Text
        My.Settings.mr_28_prize = TextBox23.Text
        My.Settings.mr_29_prize = TextBox24.Text
        My.Settings.mr_30_prize = TextBox25.Text
        My.Settings.mr_31_prize = TextBox26.Text
        My.Settings.mr_32_prize = TextBox27.Text
        My.Settings.mr_33_prize = TextBox28.Text
        My.Settings.mr_34_prize = TextBox29.Text
        My.Settings.mr_35_prize = TextBox30.Text
        My.Settings.mr_36_prize = TextBox31.Text
        My.Settings.mr_37_prize = TextBox32.Text
        My.Settings.mr_38_prize = TextBox33.Text
        My.Settings.mr_39_prize = TextBox34.Text
        My.Settings.mr_40_prize = TextBox35.Text
        My.Settings.mr_41_prize = TextBox36.Text
        My.Settings.mr_42_prize = TextBox37.Text
        My.Settings.mr_43_prize = TextBox38.Text
        My.Settings.mr_44_prize = TextBox39.Text
        My.Settings.mr_45_prize = TextBox40.Text
        My.Settings.mr_46_prize = TextBox41.Text
        My.Settings.mr_47_prize = TextBox42.Text
        My.Settings.mr_48_prize = TextBox43.Text
        My.Settings.mr_49_prize = TextBox44.Text
        My.Settings.mr_50_prize = TextBox45.Text

        ' These Ifs run in ascending order, and each later match overwrites the earlier value, so
        ' the result is 5 plus the number of the highest checked box. Because the CheckedChanged
        ' chain keeps the checked boxes contiguous from CheckBox1, this also equals 5 plus the
        ' number of checked boxes. Example: with CheckBox1 to CheckBox3 checked, the field is set
        ' to 6, then 7, then 8, and ends at 8.
        If CheckBox1.Checked Then
            no_of_prizes = 6
        End If
        If CheckBox2.Checked Then
            no_of_prizes = 7
        End If
        If CheckBox3.Checked Then
            no_of_prizes = 8
        End If
        If CheckBox4.Checked Then
            no_of_prizes = 9
        End If
        If CheckBox5.Checked Then
            no_of_prizes = 10
        End If
        If CheckBox6.Checked Then
            no_of_prizes = 11
        End If
        ' Each step keeps the same offset of 5, so CheckBox7 gives 12. Adding or removing a box
        ' means shifting every later pairing here, in the settings copy above and in Load.
        If CheckBox7.Checked Then
            no_of_prizes = 12
        End If
        If CheckBox8.Checked Then
            no_of_prizes = 13
        End If
        If CheckBox9.Checked Then
            no_of_prizes = 14
        End If
        If CheckBox10.Checked Then
            no_of_prizes = 15
        End If
        If CheckBox11.Checked Then
            no_of_prizes = 16
        End If
        If CheckBox12.Checked Then
            no_of_prizes = 17
        End If
        If CheckBox13.Checked Then
            no_of_prizes = 18
        End If
        If CheckBox14.Checked Then
            no_of_prizes = 19
        End If
        If CheckBox15.Checked Then
            no_of_prizes = 20
        End If
        If CheckBox16.Checked Then
            no_of_prizes = 21
        End If
        If CheckBox17.Checked Then
            no_of_prizes = 22
        End If
        If CheckBox18.Checked Then
            no_of_prizes = 23
        End If
        If CheckBox19.Checked Then
            no_of_prizes = 24
        End If
        If CheckBox20.Checked Then
            no_of_prizes = 25
        End If
        If CheckBox21.Checked Then
            no_of_prizes = 26
        End If
        If CheckBox22.Checked Then
            no_of_prizes = 27
        End If
        If CheckBox23.Checked Then
            no_of_prizes = 28
        End If
        If CheckBox24.Checked Then
            no_of_prizes = 29
        End If
        If CheckBox25.Checked Then
            no_of_prizes = 30
        End If
        If CheckBox26.Checked Then
            no_of_prizes = 31
        End If
        If CheckBox27.Checked Then
            no_of_prizes = 32
        End If
        If CheckBox28.Checked Then
            no_of_prizes = 33
        End If
        If CheckBox29.Checked Then
            no_of_prizes = 34
        End If
        If CheckBox30.Checked Then
            no_of_prizes = 35
        End If
        If CheckBox31.Checked Then
            no_of_prizes = 36
        End If
        If CheckBox32.Checked Then
            no_of_prizes = 37
        End If
        If CheckBox33.Checked Then
            no_of_prizes = 38
        End If
        If CheckBox34.Checked Then
            no_of_prizes = 39
        End If
        If CheckBox35.Checked Then
            no_of_prizes = 40
        End If
        If CheckBox36.Checked Then
            no_of_prizes = 41
        End If
        If CheckBox37.Checked Then
            no_of_prizes = 42
        End If
        If CheckBox38.Checked Then
            no_of_prizes = 43
        End If
        If CheckBox39.Checked Then
            no_of_prizes = 44
        End If
        If CheckBox40.Checked Then
            no_of_prizes = 45
        End If
        If CheckBox41.Checked Then
            no_of_prizes = 46
        End If
        If CheckBox42.Checked Then
            no_of_prizes = 47
        End If
        If CheckBox43.Checked Then
            no_of_prizes = 48
        End If
        If CheckBox44.Checked Then
            no_of_prizes = 49
        End If
        ' CheckBox45 is the top of the range, so 50 is the largest count this chain can give. When
        ' no box is checked, none of these Ifs fire and the field keeps whatever value it held
        ' before.
        If CheckBox45.Checked Then
            no_of_prizes = 50
        End If

        ' Stores the count next to the per-slot flags. The two agree because both come from the
        ' same check box states during this click.
        My.Settings.mr_prizes = no_of_prizes
        ' Save writes the settings to their configuration store. Without it, the assignments above
        ' would last only for the current run of the program.
        My.Settings.Save()
        ' Closing comes after Save, so the form still goes away even if Save raises an error that
        ' On Error Resume Next skips.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the controls from settings when the form opens. Boxes are set in ascending order, and
    ''' each assignment that changes a box raises that box's CheckedChanged handler, so the chain
    ''' logic runs during loading too. If k is the highest stored flag that is True, exactly
    ''' CheckBox1 to CheckBoxk end up checked, even when the stored flags have gaps.
    ''' </summary>
    Private Sub megaRaffle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Example of the ascending order at work: with mr_6 and mr_8 True and mr_7 False,
        ' CheckBox2 is first assigned False, but setting CheckBox3 then checks CheckBox2 again,
        ' leaving CheckBox1 to CheckBox3 checked. Later False assignments only cascade upward, so
        ' they never undo the boxes below them.
        CheckBox1.Checked = My.Settings.mr_6
        CheckBox2.Checked = My.Settings.mr_7
        CheckBox3.Checked = My.Settings.mr_8
        CheckBox4.Checked = My.Settings.mr_9
        CheckBox5.Checked = My.Settings.mr_10
        CheckBox6.Checked = My.Settings.mr_11
        CheckBox7.Checked = My.Settings.mr_12
        CheckBox8.Checked = My.Settings.mr_13
        CheckBox9.Checked = My.Settings.mr_14
        CheckBox10.Checked = My.Settings.mr_15
        CheckBox11.Checked = My.Settings.mr_16
        CheckBox12.Checked = My.Settings.mr_17
        CheckBox13.Checked = My.Settings.mr_18
        CheckBox14.Checked = My.Settings.mr_19
        CheckBox15.Checked = My.Settings.mr_20
        CheckBox16.Checked = My.Settings.mr_21
        CheckBox17.Checked = My.Settings.mr_22
        CheckBox18.Checked = My.Settings.mr_23
        CheckBox19.Checked = My.Settings.mr_24
        CheckBox20.Checked = My.Settings.mr_25
        CheckBox21.Checked = My.Settings.mr_26
        CheckBox22.Checked = My.Settings.mr_27
        CheckBox23.Checked = My.Settings.mr_28
        CheckBox24.Checked = My.Settings.mr_29
        CheckBox25.Checked = My.Settings.mr_30
        CheckBox26.Checked = My.Settings.mr_31
        CheckBox27.Checked = My.Settings.mr_32
        CheckBox28.Checked = My.Settings.mr_33
        CheckBox29.Checked = My.Settings.mr_34
        CheckBox30.Checked = My.Settings.mr_35
        CheckBox31.Checked = My.Settings.mr_36
        CheckBox32.Checked = My.Settings.mr_37
        CheckBox33.Checked = My.Settings.mr_38
        CheckBox34.Checked = My.Settings.mr_39
        CheckBox35.Checked = My.Settings.mr_40
        CheckBox36.Checked = My.Settings.mr_41
        CheckBox37.Checked = My.Settings.mr_42
        CheckBox38.Checked = My.Settings.mr_43
        CheckBox39.Checked = My.Settings.mr_44
        CheckBox40.Checked = My.Settings.mr_45
        CheckBox41.Checked = My.Settings.mr_46
        CheckBox42.Checked = My.Settings.mr_47
        CheckBox43.Checked = My.Settings.mr_48
        CheckBox44.Checked = My.Settings.mr_49
        ' CheckBox45 is assigned last. If mr_50 is True, its handler checks every lower box that
        ' is still unchecked, whatever that box's stored value was.
        CheckBox45.Checked = My.Settings.mr_50

        ' Text boxes are filled after the flags and have no handlers here, so they show the stored
        ' names as they are. If reading one setting fails, On Error Resume Next skips it and that
        ' text box keeps its previous text.
        TextBox1.Text = My.Settings.mr_6_prize
        TextBox2.Text = My.Settings.mr_7_prize
        TextBox3.Text = My.Settings.mr_8_prize
        TextBox4.Text = My.Settings.mr_9_prize
        TextBox5.Text = My.Settings.mr_10_prize
        TextBox6.Text = My.Settings.mr_11_prize
        TextBox7.Text = My.Settings.mr_12_prize
        TextBox8.Text = My.Settings.mr_13_prize
        TextBox9.Text = My.Settings.mr_14_prize
        TextBox10.Text = My.Settings.mr_15_prize
        TextBox11.Text = My.Settings.mr_16_prize
        TextBox12.Text = My.Settings.mr_17_prize
        TextBox13.Text = My.Settings.mr_18_prize
        TextBox14.Text = My.Settings.mr_19_prize
        TextBox15.Text = My.Settings.mr_20_prize
        TextBox16.Text = My.Settings.mr_21_prize
        TextBox17.Text = My.Settings.mr_22_prize
        TextBox18.Text = My.Settings.mr_23_prize
        TextBox19.Text = My.Settings.mr_24_prize
        TextBox20.Text = My.Settings.mr_25_prize
        TextBox21.Text = My.Settings.mr_26_prize
        TextBox22.Text = My.Settings.mr_27_prize
        TextBox23.Text = My.Settings.mr_28_prize
        TextBox24.Text = My.Settings.mr_29_prize
        TextBox25.Text = My.Settings.mr_30_prize
        TextBox26.Text = My.Settings.mr_31_prize
        TextBox27.Text = My.Settings.mr_32_prize
        TextBox28.Text = My.Settings.mr_33_prize
        TextBox29.Text = My.Settings.mr_34_prize
        TextBox30.Text = My.Settings.mr_35_prize
        TextBox31.Text = My.Settings.mr_36_prize
        TextBox32.Text = My.Settings.mr_37_prize
        TextBox33.Text = My.Settings.mr_38_prize
        TextBox34.Text = My.Settings.mr_39_prize
        TextBox35.Text = My.Settings.mr_40_prize
        TextBox36.Text = My.Settings.mr_41_prize
        TextBox37.Text = My.Settings.mr_42_prize
        TextBox38.Text = My.Settings.mr_43_prize
        TextBox39.Text = My.Settings.mr_44_prize
        TextBox40.Text = My.Settings.mr_45_prize
        TextBox41.Text = My.Settings.mr_46_prize
        TextBox42.Text = My.Settings.mr_47_prize
        TextBox43.Text = My.Settings.mr_48_prize
        TextBox44.Text = My.Settings.mr_49_prize
        TextBox45.Text = My.Settings.mr_50_prize
    End Sub

    ''' <summary>
    ''' CheckBox1 is the bottom of the chain, so it has no lower box to check. Unchecking it clears
    ''' CheckBox2, whose own handler then clears CheckBox3, and so on upward. The cascade stops at
    ''' the first box that is already unchecked, because setting Checked to its current value raises
    ''' no CheckedChanged.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        On Error Resume Next
        If Not CheckBox1.Checked Then
            CheckBox2.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Middle links keep the run contiguous in both directions: checking a box checks the one below
    ''' it, and unchecking a box unchecks the one above it. Each handler touches only its immediate
    ''' neighbours, and the longer effects come from each neighbour's handler firing in turn.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        On Error Resume Next
        ' Checking CheckBox2 forces CheckBox1 on. CheckBox1's handler does nothing when it is
        ' checked, so the downward cascade ends there.
        If CheckBox2.Checked Then
            CheckBox1.Checked = True
        Else
            CheckBox3.Checked = False
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        On Error Resume Next
        If CheckBox3.Checked Then
            CheckBox2.Checked = True
        Else
            CheckBox4.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Checking example: with nothing checked, checking CheckBox4 checks CheckBox3, which checks
    ''' CheckBox2, which checks CheckBox1. That leaves four boxes checked, and Button1 would then
    ''' store a count of 9.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        On Error Resume Next
        If CheckBox4.Checked Then
            CheckBox3.Checked = True
        Else
            ' Unchecking example: with CheckBox1 to CheckBox6 checked, clearing CheckBox4 clears
            ' CheckBox5 and then CheckBox6. The cascade stops at CheckBox7 because it is already
            ' clear, leaving CheckBox1 to CheckBox3 checked and a count of 8 on Button1.
            CheckBox5.Checked = False
        End If
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        On Error Resume Next
        If CheckBox5.Checked Then
            CheckBox4.Checked = True
        Else
            CheckBox6.Checked = False
        End If
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        On Error Resume Next
        If CheckBox6.Checked Then
            CheckBox5.Checked = True
        Else
            CheckBox7.Checked = False
        End If
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        On Error Resume Next
        If CheckBox7.Checked Then
            CheckBox6.Checked = True
        Else
            CheckBox8.Checked = False
        End If
    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        On Error Resume Next
        If CheckBox8.Checked Then
            CheckBox7.Checked = True
        Else
            CheckBox9.Checked = False
        End If
    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        On Error Resume Next
        If CheckBox9.Checked Then
            CheckBox8.Checked = True
        Else
            CheckBox10.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox10 corresponds to mr_15, so when it is the highest checked box Button1 stores a
    ''' count of 15.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        On Error Resume Next
        If CheckBox10.Checked Then
            CheckBox9.Checked = True
        Else
            CheckBox11.Checked = False
        End If
    End Sub

    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        On Error Resume Next
        If CheckBox11.Checked Then
            CheckBox10.Checked = True
        Else
            CheckBox12.Checked = False
        End If
    End Sub

    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        On Error Resume Next
        If CheckBox12.Checked Then
            CheckBox11.Checked = True
        Else
            CheckBox13.Checked = False
        End If
    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        On Error Resume Next
        If CheckBox13.Checked Then
            CheckBox12.Checked = True
        Else
            CheckBox14.Checked = False
        End If
    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        On Error Resume Next
        If CheckBox14.Checked Then
            CheckBox13.Checked = True
        Else
            CheckBox15.Checked = False
        End If
    End Sub

    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        On Error Resume Next
        If CheckBox15.Checked Then
            CheckBox14.Checked = True
        Else
            CheckBox16.Checked = False
        End If
    End Sub

    Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged
        On Error Resume Next
        If CheckBox16.Checked Then
            CheckBox15.Checked = True
        Else
            CheckBox17.Checked = False
        End If
    End Sub

    Private Sub CheckBox17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged
        On Error Resume Next
        If CheckBox17.Checked Then
            CheckBox16.Checked = True
        Else
            CheckBox18.Checked = False
        End If
    End Sub

    Private Sub CheckBox18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged
        On Error Resume Next
        If CheckBox18.Checked Then
            CheckBox17.Checked = True
        Else
            CheckBox19.Checked = False
        End If
    End Sub

    Private Sub CheckBox19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox19.CheckedChanged
        On Error Resume Next
        If CheckBox19.Checked Then
            CheckBox18.Checked = True
        Else
            CheckBox20.Checked = False
        End If
    End Sub

    Private Sub CheckBox20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox20.CheckedChanged
        On Error Resume Next
        If CheckBox20.Checked Then
            CheckBox19.Checked = True
        Else
            CheckBox21.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Checking CheckBox21 when nothing below it is checked walks down through twenty more
    ''' handlers, each call running inside the previous one, until CheckBox1 is reached.
    ''' </summary>
    Private Sub CheckBox21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged
        On Error Resume Next
        If CheckBox21.Checked Then
            CheckBox20.Checked = True
        Else
            CheckBox22.Checked = False
        End If
    End Sub

    Private Sub CheckBox22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged
        On Error Resume Next
        If CheckBox22.Checked Then
            CheckBox21.Checked = True
        Else
            CheckBox23.Checked = False
        End If
    End Sub

    Private Sub CheckBox23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox23.CheckedChanged
        On Error Resume Next
        If CheckBox23.Checked Then
            CheckBox22.Checked = True
        Else
            CheckBox24.Checked = False
        End If
    End Sub

    Private Sub CheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged
        On Error Resume Next
        If CheckBox24.Checked Then
            CheckBox23.Checked = True
        Else
            CheckBox25.Checked = False
        End If
    End Sub

    Private Sub CheckBox25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox25.CheckedChanged
        On Error Resume Next
        If CheckBox25.Checked Then
            CheckBox24.Checked = True
        Else
            CheckBox26.Checked = False
        End If
    End Sub

    Private Sub CheckBox26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox26.CheckedChanged
        On Error Resume Next
        If CheckBox26.Checked Then
            CheckBox25.Checked = True
        Else
            CheckBox27.Checked = False
        End If
    End Sub

    Private Sub CheckBox27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox27.CheckedChanged
        On Error Resume Next
        If CheckBox27.Checked Then
            CheckBox26.Checked = True
        Else
            CheckBox28.Checked = False
        End If
    End Sub

    Private Sub CheckBox28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox28.CheckedChanged
        On Error Resume Next
        If CheckBox28.Checked Then
            CheckBox27.Checked = True
        Else
            CheckBox29.Checked = False
        End If
    End Sub

    Private Sub CheckBox29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox29.CheckedChanged
        On Error Resume Next
        If CheckBox29.Checked Then
            CheckBox28.Checked = True
        Else
            CheckBox30.Checked = False
        End If
    End Sub

    Private Sub CheckBox30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        On Error Resume Next
        If CheckBox30.Checked Then
            CheckBox29.Checked = True
        Else
            CheckBox31.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Clearing CheckBox31 clears every checked box from CheckBox32 upward, so afterward the count
    ''' Button1 derives cannot exceed 35.
    ''' </summary>
    Private Sub CheckBox31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox31.CheckedChanged
        On Error Resume Next
        If CheckBox31.Checked Then
            CheckBox30.Checked = True
        Else
            CheckBox32.Checked = False
        End If
    End Sub

    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        On Error Resume Next
        If CheckBox32.Checked Then
            CheckBox31.Checked = True
        Else
            CheckBox33.Checked = False
        End If
    End Sub

    Private Sub CheckBox33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox33.CheckedChanged
        On Error Resume Next
        If CheckBox33.Checked Then
            CheckBox32.Checked = True
        Else
            CheckBox34.Checked = False
        End If
    End Sub

    Private Sub CheckBox34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox34.CheckedChanged
        On Error Resume Next
        If CheckBox34.Checked Then
            CheckBox33.Checked = True
        Else
            CheckBox35.Checked = False
        End If
    End Sub

    Private Sub CheckBox35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox35.CheckedChanged
        On Error Resume Next
        If CheckBox35.Checked Then
            CheckBox34.Checked = True
        Else
            CheckBox36.Checked = False
        End If
    End Sub

    Private Sub CheckBox36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        On Error Resume Next
        If CheckBox36.Checked Then
            CheckBox35.Checked = True
        Else
            CheckBox37.Checked = False
        End If
    End Sub

    Private Sub CheckBox37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox37.CheckedChanged
        On Error Resume Next
        If CheckBox37.Checked Then
            CheckBox36.Checked = True
        Else
            CheckBox38.Checked = False
        End If
    End Sub

    Private Sub CheckBox38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox38.CheckedChanged
        On Error Resume Next
        If CheckBox38.Checked Then
            CheckBox37.Checked = True
        Else
            CheckBox39.Checked = False
        End If
    End Sub

    Private Sub CheckBox39_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox39.CheckedChanged
        On Error Resume Next
        If CheckBox39.Checked Then
            CheckBox38.Checked = True
        Else
            CheckBox40.Checked = False
        End If
    End Sub

    Private Sub CheckBox40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox40.CheckedChanged
        On Error Resume Next
        If CheckBox40.Checked Then
            CheckBox39.Checked = True
        Else
            CheckBox41.Checked = False
        End If
    End Sub

    Private Sub CheckBox41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox41.CheckedChanged
        On Error Resume Next
        If CheckBox41.Checked Then
            CheckBox40.Checked = True
        Else
            CheckBox42.Checked = False
        End If
    End Sub

    Private Sub CheckBox42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox42.CheckedChanged
        On Error Resume Next
        If CheckBox42.Checked Then
            CheckBox41.Checked = True
        Else
            CheckBox43.Checked = False
        End If
    End Sub

    Private Sub CheckBox43_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox43.CheckedChanged
        On Error Resume Next
        If CheckBox43.Checked Then
            CheckBox42.Checked = True
        Else
            CheckBox44.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox44 has the last unchecking branch. It clears CheckBox45, whose handler has no higher
    ''' box to act on.
    ''' </summary>
    Private Sub CheckBox44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox44.CheckedChanged
        On Error Resume Next
        If CheckBox44.Checked Then
            CheckBox43.Checked = True
        Else
            CheckBox45.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox45 is the top of the chain, so it only reaches downward. Checking it checks
    ''' CheckBox44 and, through the chain, every box down to CheckBox1, which gives the maximum
    ''' count of 50. Unchecking it needs no action, because there is no higher box to clear.
    ''' </summary>
    Private Sub CheckBox45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox45.CheckedChanged
        On Error Resume Next
        If CheckBox45.Checked Then
            CheckBox44.Checked = True
        End If
    End Sub
End Class
