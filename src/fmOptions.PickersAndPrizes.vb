' Lets the user pick image and member-list files, hear number phrases spoken, and keep several
' checkbox chains in order. Eight picker buttons open a file dialog, and each one copies the
' chosen full path into its own text box, which is the only place the choice is kept here.
' Button17 fills the ninety lingo text boxes with default phrases, and each spk button passes its
' box's current text and its number to spk_lingo, which speaks it on a new synthesizer that
' spk_lingo_done then disposes. Five checkbox chains, led by CheckBox1, CheckBox64, CheckBox69,
' CheckBox74 and CheckBox79, stay ordered: ticking a box ticks the boxes before it, and clearing
' one clears the boxes after it. This relies on CheckedChanged cascading from one handler to the
' next.
Partial Public Class fmOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens a file dialog that lists only .jpg files, with "sponsor" already in the file name box.
    ''' On OK, the full chosen path goes into TextBox26; on Cancel, the box keeps its previous text.
    ''' Button11, Button13 and Button15 repeat this for TextBox27, TextBox29 and TextBox31, so a
    ''' change to the filter or the preset name must be made in all four.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' On Error Resume Next sends any runtime error in this handler on to the next statement,
        ' so a failed dialog leaves the text box unchanged and shows no message.
        On Error Resume Next
        Dim opFile As OpenFileDialog

        opFile = New OpenFileDialog
        ' This preset name only fills the dialog's file name box; picking or typing another file
        ' replaces it.
        opFile.FileName = "sponsor"
        opFile.DefaultExt = ".jpg"
        ' Only *.jpg files are listed, so .jpeg or .png files stay hidden unless their name is
        ' typed. DefaultExt adds .jpg to a typed name that has no extension.
        opFile.Filter = "Image Files (.jpg)|*.jpg"

        ' ShowDialog blocks until the dialog closes. Only an OK result copies the path, and
        ' FileName is then a full path, not just the preset name.
        If opFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Only the path text is stored. The image is not opened or checked here, so a file
            ' that is moved later is not noticed at this point.
            TextBox26.Text = opFile.FileName
        End If

    End Sub

    ''' <summary>
    ''' Same steps as Button9_Click, but the chosen .jpg path goes into TextBox27.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click
        On Error Resume Next
        Dim opFile As OpenFileDialog

        opFile = New OpenFileDialog
        opFile.FileName = "sponsor"
        opFile.DefaultExt = ".jpg"
        opFile.Filter = "Image Files (.jpg)|*.jpg"

        If opFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Cancel leaves TextBox27 with whatever path it held before.
            TextBox27.Text = opFile.FileName
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Button9_Click, with the result written to TextBox29.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.Click
        On Error Resume Next
        Dim opFile As OpenFileDialog

        opFile = New OpenFileDialog
        opFile.FileName = "sponsor"
        opFile.DefaultExt = ".jpg"
        opFile.Filter = "Image Files (.jpg)|*.jpg"

        If opFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox29.Text = opFile.FileName
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Button9_Click, with the result written to TextBox31.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button15.Click
        On Error Resume Next
        Dim opFile As OpenFileDialog

        opFile = New OpenFileDialog
        opFile.FileName = "sponsor"
        opFile.DefaultExt = ".jpg"
        opFile.Filter = "Image Files (.jpg)|*.jpg"

        If opFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox31.Text = opFile.FileName
        End If
    End Sub

    ''' <summary>
    ''' Empties every TextBox that is a direct child of Panel1. Panel1.Controls holds only immediate
    ''' children, so text boxes inside a container nested in Panel1 keep their text. Controls of
    ''' other types, such as labels or check boxes, are skipped.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button18.Click
        On Error Resume Next
        ' Ctrl is typed Object, so Ctrl.Text below is resolved by late binding at run time. The
        ' TypeOf test ensures it is a TextBox whenever that line is reached.
        Dim Ctrl As Object

        For Each Ctrl In Me.Panel1.Controls
            If TypeOf Ctrl Is TextBox Then
                ' Assigning an empty string raises TextChanged on each box whose text was not
                ' already empty, so any handler on those boxes runs once per cleared box.
                Ctrl.Text = ""
            End If
        Next Ctrl
    End Sub

    ''' <summary>
    ''' Resets lingo01 to lingo90 to a fixed phrase per number, overwriting anything the user typed.
    ''' The spk buttons read these boxes when clicked, so after this reset spk07 speaks "Lucky
    ''' Seven. Number 7".
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button17.Click
        On Error Resume Next
        ' Each box's two-digit suffix matches its number. The number that is spoken is not taken
        ' from here, though; the spk handlers pass it separately.
        lingo01.Text = "Kellys Eye"
        lingo02.Text = "One Little Duck"
        lingo03.Text = "One Little Flea"
        lingo04.Text = "Knock at the Door"
        lingo05.Text = "Man Alive"
        lingo06.Text = "Just a Click"
        lingo07.Text = "Lucky Seven"
        lingo08.Text = "One Fat Lady"
        lingo09.Text = "Doctors Orders"
        lingo10.Text = "Big Ben"
        lingo11.Text = "Legs Eleven"
        lingo12.Text = "One Dozen"
        lingo13.Text = "Lucky for Some"
        lingo14.Text = "Valentines Day"
        lingo15.Text = "Young and keen"
        lingo16.Text = "Sweet Sixteen"
        lingo17.Text = "Dancing Queen"
        lingo18.Text = "Coming of Age"
        lingo19.Text = "Goodbye Teens"
        lingo20.Text = "One Score"
        lingo21.Text = "Key of the Door"
        lingo22.Text = "Two Little Ducks"
        lingo23.Text = "A Duck and a Flea"
        lingo24.Text = "Two Dozen"
        lingo25.Text = "Duck and Dive"
        lingo26.Text = "Pick and Mix"
        lingo27.Text = "Little Duck with a Crutch"
        lingo28.Text = "Over Weight"
        lingo29.Text = "In Your Prime"
        lingo30.Text = "Dirty Gertie"
        lingo31.Text = "Get Up and Run"
        lingo32.Text = "Buckle My Shoe"
        lingo33.Text = "Dirty Fleas"
        lingo34.Text = "Ask for More"
        lingo35.Text = "Jump and Jive"
        lingo36.Text = "Three Dozen"
        lingo37.Text = "More Than Eleven"
        lingo38.Text = "Youre Late"
        lingo39.Text = "All the steps"
        lingo40.Text = "Naughty Forty"
        lingo41.Text = "Life Has Begun"
        lingo42.Text = "Winnie the Pooh"
        lingo43.Text = "Down on your Knees"
        lingo44.Text = "Droopy Drawers"
        lingo45.Text = "Four and Five"
        lingo46.Text = "Up to Tricks"
        lingo47.Text = "Four and Seven"
        lingo48.Text = "Four Dozen"
        lingo49.Text = "Nice and Shine"
        lingo50.Text = "Bulls Eye"
        lingo51.Text = "Tweak of the Thumb"
        lingo52.Text = "Chicken Vindaloo"
        lingo53.Text = "Stuck in the Tree"
        lingo54.Text = "Clean the Floor"
        lingo55.Text = "Snakes Alive"
        lingo56.Text = "Was she worth it"
        lingo57.Text = "Heinz Varieties"
        lingo58.Text = "Make Them Wait"
        lingo59.Text = "Brighton Line"
        lingo60.Text = "Five Dozen"
        lingo61.Text = "Bakers Bun"
        lingo62.Text = "Turn to the Screw"
        lingo63.Text = "Tickle Me"
        lingo64.Text = "Cats Paw"
        lingo65.Text = "Old Age Pension"
        lingo66.Text = "Clickety Click"
        lingo67.Text = "Made in Heaven"
        lingo68.Text = "Saving Grace"
        lingo69.Text = "Thats Rude"
        lingo70.Text = "Three Score and 10"
        lingo71.Text = "Bang on the Drum"
        lingo72.Text = "In For A Pooh"
        lingo73.Text = "Crutch and a Flea"
        lingo74.Text = "Candy Store"
        lingo75.Text = "Strive and Strive"
        lingo76.Text = "Trombones"
        lingo77.Text = "All the sevens"
        lingo78.Text = "Heavens Gate"
        lingo79.Text = "One More Time"
        lingo80.Text = "Ghandis Breakfast"
        lingo81.Text = "Cinnamon Bun"
        lingo82.Text = "Fat Lady and a Duck"
        lingo83.Text = "Fat Lady and a Flea"
        lingo84.Text = "Seven Dozen"
        lingo85.Text = "Staying Alive"
        lingo86.Text = "Between the Sticks"
        lingo87.Text = "Fat Lady with a Crutch"
        lingo88.Text = "Two Fat Ladies"
        lingo89.Text = "All But One"
        ' This handler only writes to the text boxes and does not persist the phrases itself.
        lingo90.Text = "End of the Line"
    End Sub
    ''' <summary>
    ''' Speaks one phrase followed by its number. x is the phrase and y is the number as text; the $
    ''' suffix declares both as String. For x = " Kellys Eye " and y = "1", the text built is
    ''' "Kellys Eye. Number 1". The period ends the phrase as its own sentence before the number. If
    ''' x is empty, the text is ". Number 1", so only the number part is heard.
    ''' </summary>
    Private Sub spk_lingo(x$, y$)
        ' A failure anywhere below, for example in creating the synthesizer or in SpeakAsync, is
        ' skipped silently, and nothing is heard.
        On Error Resume Next
        ' A new synthesizer per call means a second click neither waits for nor cancels a phrase
        ' still being spoken from an earlier click; each instance speaks on its own.
        Dim lingo As New Speech.Synthesis.SpeechSynthesizer
        ' The synthesizer is released once it has finished speaking.
        AddHandler lingo.SpeakCompleted, AddressOf spk_lingo_done
        With lingo
            ' Volume ranges from 0 to 100, so 100 is the loudest this synthesizer allows, still
            ' within the system's own volume.
            .Volume = 100
            ' Rate runs from -10 to 10, with 0 as the normal pace, so 1 is slightly faster than
            ' the default.
            .Rate = 1
            Dim lang As String
            ' Trim removes only leading and trailing spaces, so spaces inside the phrase stay as
            ' typed.
            lang = Trim(x) & ". Number " & y
            ' SpeakAsync starts speaking and returns at once, so the form stays responsive.
            ' SpeakCompleted is raised later, when the speech ends or is cancelled, and that is
            ' what triggers the disposal.
            .SpeakAsync(lang)
        End With
    End Sub
    ''' <summary>
    ''' Handles SpeakCompleted for synthesizers created by spk_lingo. sender is the instance that
    ''' finished, so each synthesizer disposes itself after its own speech without needing a field
    ''' to track it.
    ''' </summary>
    Private Sub spk_lingo_done(ByVal sender As Object, ByVal e As Speech.Synthesis.SpeakCompletedEventArgs)
        On Error Resume Next
        ' DirectCast throws if sender is not a SpeechSynthesizer; the On Error line above then
        ' skips the Dispose instead of raising the error.
        DirectCast(sender, Speech.Synthesis.SpeechSynthesizer).Dispose()
    End Sub
    ''' <summary>
    ''' Each spkNN button passes its own lingoNN box's current text and the matching number, as a
    ''' string, to spk_lingo. spk01 to spk90 differ only in those two values, so when a button is
    ''' added or renamed, its box and its number must stay paired.
    ''' </summary>
    Private Sub spk01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk01.Click
        On Error Resume Next
        ' The text is read at click time, so an edit to lingo01, or a Button17 reset, takes effect
        ' on the next click without any save.
        spk_lingo(lingo01.Text, "1")
    End Sub
    Private Sub spk02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk02.Click
        On Error Resume Next
        spk_lingo(lingo02.Text, "2")
    End Sub
    Private Sub spk03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk03.Click
        On Error Resume Next
        spk_lingo(lingo03.Text, "3")
    End Sub
    Private Sub spk04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk04.Click
        On Error Resume Next
        spk_lingo(lingo04.Text, "4")
    End Sub
    Private Sub spk05_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk05.Click
        On Error Resume Next
        spk_lingo(lingo05.Text, "5")
    End Sub
    Private Sub spk06_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk06.Click
        On Error Resume Next
        spk_lingo(lingo06.Text, "6")
    End Sub
    Private Sub spk07_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk07.Click
        On Error Resume Next
        spk_lingo(lingo07.Text, "7")
    End Sub
    Private Sub spk08_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk08.Click
        On Error Resume Next
        spk_lingo(lingo08.Text, "8")
    End Sub
    Private Sub spk09_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk09.Click
        On Error Resume Next
        spk_lingo(lingo09.Text, "9")
    End Sub
    Private Sub spk10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk10.Click
        On Error Resume Next
        spk_lingo(lingo10.Text, "10")
    End Sub
    Private Sub spk11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk11.Click
        On Error Resume Next
        spk_lingo(lingo11.Text, "11")
    End Sub
    Private Sub spk12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk12.Click
        On Error Resume Next
        spk_lingo(lingo12.Text, "12")
    End Sub
    Private Sub spk13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk13.Click
        On Error Resume Next
        spk_lingo(lingo13.Text, "13")
    End Sub
    Private Sub spk14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk14.Click
        On Error Resume Next
        spk_lingo(lingo14.Text, "14")
    End Sub
    Private Sub spk15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk15.Click
        On Error Resume Next
        spk_lingo(lingo15.Text, "15")
    End Sub
    Private Sub spk16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk16.Click
        On Error Resume Next
        spk_lingo(lingo16.Text, "16")
    End Sub
    Private Sub spk17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk17.Click
        On Error Resume Next
        spk_lingo(lingo17.Text, "17")
    End Sub
    Private Sub spk18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk18.Click
        On Error Resume Next
        spk_lingo(lingo18.Text, "18")
    End Sub
    Private Sub spk19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk19.Click
        On Error Resume Next
        spk_lingo(lingo19.Text, "19")
    End Sub
    Private Sub spk20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk20.Click
        On Error Resume Next
        spk_lingo(lingo20.Text, "20")
    End Sub
    Private Sub spk21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk21.Click
        On Error Resume Next
        spk_lingo(lingo21.Text, "21")
    End Sub
    Private Sub spk22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk22.Click
        On Error Resume Next
        spk_lingo(lingo22.Text, "22")
    End Sub
    Private Sub spk23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk23.Click
        On Error Resume Next
        spk_lingo(lingo23.Text, "23")
    End Sub
    Private Sub spk24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk24.Click
        On Error Resume Next
        spk_lingo(lingo24.Text, "24")
    End Sub
    Private Sub spk25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk25.Click
        On Error Resume Next
        spk_lingo(lingo25.Text, "25")
    End Sub
    Private Sub spk26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk26.Click
        On Error Resume Next
        spk_lingo(lingo26.Text, "26")
    End Sub
    Private Sub spk27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk27.Click
        On Error Resume Next
        spk_lingo(lingo27.Text, "27")
    End Sub
    Private Sub spk28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk28.Click
        On Error Resume Next
        spk_lingo(lingo28.Text, "28")
    End Sub
    Private Sub spk29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk29.Click
        On Error Resume Next
        spk_lingo(lingo29.Text, "29")
    End Sub
    Private Sub spk30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk30.Click
        On Error Resume Next
        spk_lingo(lingo30.Text, "30")
    End Sub
    Private Sub spk31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk31.Click
        On Error Resume Next
        spk_lingo(lingo31.Text, "31")
    End Sub
    Private Sub spk32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk32.Click
        On Error Resume Next
        spk_lingo(lingo32.Text, "32")
    End Sub
    Private Sub spk33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk33.Click
        On Error Resume Next
        spk_lingo(lingo33.Text, "33")
    End Sub
    Private Sub spk34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk34.Click
        On Error Resume Next
        spk_lingo(lingo34.Text, "34")
    End Sub
    Private Sub spk35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk35.Click
        On Error Resume Next
        spk_lingo(lingo35.Text, "35")
    End Sub
    Private Sub spk36_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk36.Click
        On Error Resume Next
        spk_lingo(lingo36.Text, "36")
    End Sub
    Private Sub spk37_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk37.Click
        On Error Resume Next
        spk_lingo(lingo37.Text, "37")
    End Sub
    Private Sub spk38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk38.Click
        On Error Resume Next
        spk_lingo(lingo38.Text, "38")
    End Sub
    Private Sub spk39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk39.Click
        On Error Resume Next
        spk_lingo(lingo39.Text, "39")
    End Sub
    Private Sub spk40_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk40.Click
        On Error Resume Next
        spk_lingo(lingo40.Text, "40")
    End Sub
    Private Sub spk41_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk41.Click
        On Error Resume Next
        spk_lingo(lingo41.Text, "41")
    End Sub
    Private Sub spk42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk42.Click
        On Error Resume Next
        spk_lingo(lingo42.Text, "42")
    End Sub
    Private Sub spk43_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk43.Click
        On Error Resume Next
        spk_lingo(lingo43.Text, "43")
    End Sub
    Private Sub spk44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk44.Click
        On Error Resume Next
        spk_lingo(lingo44.Text, "44")
    End Sub
    ''' <summary>
    ''' With Button17's defaults in place, this says "Four and Five. Number 45"; if lingo45 has been
    ''' emptied, only ". Number 45" is spoken.
    ''' </summary>
    Private Sub spk45_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk45.Click
        On Error Resume Next
        spk_lingo(lingo45.Text, "45")
    End Sub
    Private Sub spk46_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk46.Click
        On Error Resume Next
        spk_lingo(lingo46.Text, "46")
    End Sub
    Private Sub spk47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk47.Click
        On Error Resume Next
        spk_lingo(lingo47.Text, "47")
    End Sub
    Private Sub spk48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk48.Click
        On Error Resume Next
        spk_lingo(lingo48.Text, "48")
    End Sub
    Private Sub spk49_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk49.Click
        On Error Resume Next
        spk_lingo(lingo49.Text, "49")
    End Sub
    Private Sub spk50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk50.Click
        On Error Resume Next
        spk_lingo(lingo50.Text, "50")
    End Sub
    Private Sub spk51_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk51.Click
        On Error Resume Next
        spk_lingo(lingo51.Text, "51")
    End Sub
    Private Sub spk52_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk52.Click
        On Error Resume Next
        spk_lingo(lingo52.Text, "52")
    End Sub
    Private Sub spk53_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk53.Click
        On Error Resume Next
        spk_lingo(lingo53.Text, "53")
    End Sub
    Private Sub spk54_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk54.Click
        On Error Resume Next
        spk_lingo(lingo54.Text, "54")
    End Sub
    Private Sub spk55_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk55.Click
        On Error Resume Next
        spk_lingo(lingo55.Text, "55")
    End Sub
    Private Sub spk56_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk56.Click
        On Error Resume Next
        spk_lingo(lingo56.Text, "56")
    End Sub
    Private Sub spk57_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk57.Click
        On Error Resume Next
        spk_lingo(lingo57.Text, "57")
    End Sub
    Private Sub spk58_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk58.Click
        On Error Resume Next
        spk_lingo(lingo58.Text, "58")
    End Sub
    Private Sub spk59_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk59.Click
        On Error Resume Next
        spk_lingo(lingo59.Text, "59")
    End Sub
    Private Sub spk60_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk60.Click
        On Error Resume Next
        spk_lingo(lingo60.Text, "60")
    End Sub
    Private Sub spk61_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk61.Click
        On Error Resume Next
        spk_lingo(lingo61.Text, "61")
    End Sub
    Private Sub spk62_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk62.Click
        On Error Resume Next
        spk_lingo(lingo62.Text, "62")
    End Sub
    Private Sub spk63_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk63.Click
        On Error Resume Next
        spk_lingo(lingo63.Text, "63")
    End Sub
    Private Sub spk64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk64.Click
        On Error Resume Next
        spk_lingo(lingo64.Text, "64")
    End Sub
    Private Sub spk65_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk65.Click
        On Error Resume Next
        spk_lingo(lingo65.Text, "65")
    End Sub
    Private Sub spk66_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk66.Click
        On Error Resume Next
        spk_lingo(lingo66.Text, "66")
    End Sub
    Private Sub spk67_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk67.Click
        On Error Resume Next
        spk_lingo(lingo67.Text, "67")
    End Sub
    Private Sub spk68_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk68.Click
        On Error Resume Next
        spk_lingo(lingo68.Text, "68")
    End Sub
    Private Sub spk69_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk69.Click
        On Error Resume Next
        spk_lingo(lingo69.Text, "69")
    End Sub
    Private Sub spk70_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk70.Click
        On Error Resume Next
        spk_lingo(lingo70.Text, "70")
    End Sub
    Private Sub spk71_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk71.Click
        On Error Resume Next
        spk_lingo(lingo71.Text, "71")
    End Sub
    Private Sub spk72_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk72.Click
        On Error Resume Next
        spk_lingo(lingo72.Text, "72")
    End Sub
    Private Sub spk73_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk73.Click
        On Error Resume Next
        spk_lingo(lingo73.Text, "73")
    End Sub
    Private Sub spk74_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk74.Click
        On Error Resume Next
        spk_lingo(lingo74.Text, "74")
    End Sub
    Private Sub spk75_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk75.Click
        On Error Resume Next
        spk_lingo(lingo75.Text, "75")
    End Sub
    Private Sub spk76_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk76.Click
        On Error Resume Next
        spk_lingo(lingo76.Text, "76")
    End Sub
    Private Sub spk77_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk77.Click
        On Error Resume Next
        spk_lingo(lingo77.Text, "77")
    End Sub
    Private Sub spk78_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk78.Click
        On Error Resume Next
        spk_lingo(lingo78.Text, "78")
    End Sub
    Private Sub spk79_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk79.Click
        On Error Resume Next
        spk_lingo(lingo79.Text, "79")
    End Sub
    Private Sub spk80_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk80.Click
        On Error Resume Next
        spk_lingo(lingo80.Text, "80")
    End Sub
    Private Sub spk81_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk81.Click
        On Error Resume Next
        spk_lingo(lingo81.Text, "81")
    End Sub
    Private Sub spk82_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk82.Click
        On Error Resume Next
        spk_lingo(lingo82.Text, "82")
    End Sub
    Private Sub spk83_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk83.Click
        On Error Resume Next
        spk_lingo(lingo83.Text, "83")
    End Sub
    Private Sub spk84_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk84.Click
        On Error Resume Next
        spk_lingo(lingo84.Text, "84")
    End Sub
    Private Sub spk85_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk85.Click
        On Error Resume Next
        spk_lingo(lingo85.Text, "85")
    End Sub
    Private Sub spk86_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk86.Click
        On Error Resume Next
        spk_lingo(lingo86.Text, "86")
    End Sub
    Private Sub spk87_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk87.Click
        On Error Resume Next
        spk_lingo(lingo87.Text, "87")
    End Sub
    Private Sub spk88_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk88.Click
        On Error Resume Next
        spk_lingo(lingo88.Text, "88")
    End Sub
    Private Sub spk89_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk89.Click
        On Error Resume Next
        spk_lingo(lingo89.Text, "89")
    End Sub
    ''' <summary>
    ''' Last of the ninety speak buttons; "90" pairs with lingo90.
    ''' </summary>
    Private Sub spk90_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spk90.Click
        On Error Resume Next
        spk_lingo(lingo90.Text, "90")
    End Sub
    ''' <summary>
    ''' Keeps the chain CheckBox1, 2, 3, 4, 5 and 85 in order from its first box: clearing CheckBox1
    ''' clears every later box in the chain. WinForms raises CheckedChanged only when the value
    ''' actually changes, so each cleared box's handler runs once and finds the boxes after it
    ''' already being cleared, with no endless loop.
    ''' </summary>
    Private Sub first_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Ticking CheckBox1 changes nothing else, since no box comes before it in the chain.
        If CheckBox1.Checked = False Then
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox5.Checked = False
            CheckBox85.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Same rule for the group CheckBox64 to CheckBox68: unticking the first box clears the other
    ''' four. The groups led by CheckBox69, CheckBox74 and CheckBox79 repeat it with their own five
    ''' boxes. Unlike the CheckBox1 chain, none of these four groups has a sixth box like
    ''' CheckBox85.
    ''' </summary>
    Private Sub auto_1_first_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox64.CheckedChanged
        If CheckBox64.Checked = False Then
            CheckBox65.Checked = False
            CheckBox66.Checked = False
            CheckBox67.Checked = False
            CheckBox68.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox69 to CheckBox73; unticking the first box clears the remaining four.
    ''' </summary>
    Private Sub Auto_2_first_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox69.CheckedChanged
        If CheckBox69.Checked = False Then
            CheckBox70.Checked = False
            CheckBox71.Checked = False
            CheckBox72.Checked = False
            CheckBox73.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox74 to CheckBox78; unticking the first box clears the remaining four.
    ''' </summary>
    Private Sub auto_3_first_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox74.CheckedChanged
        If CheckBox74.Checked = False Then
            CheckBox75.Checked = False
            CheckBox76.Checked = False
            CheckBox77.Checked = False
            CheckBox78.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox79 to CheckBox83; unticking the first box clears the remaining four.
    ''' </summary>
    Private Sub Auto_4_first_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox79.CheckedChanged
        If CheckBox79.Checked = False Then
            CheckBox80.Checked = False
            CheckBox81.Checked = False
            CheckBox82.Checked = False
            CheckBox83.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Rule for the second box in the chain: ticking CheckBox2 ticks CheckBox1, so no later box is
    ''' ticked without the ones before it, and unticking it clears CheckBox3, 4, 5 and 85. Trace:
    ''' with all six ticked, unticking CheckBox2 sets CheckBox3 to False. third_check then clears 4,
    ''' 5 and 85, each firing its own handler, so when control returns here those assignments find
    ''' the boxes already False and raise nothing more.
    ''' </summary>
    Private Sub second_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            ' Setting CheckBox1 to True fires first_check, which acts only on False, so the
            ' cascade stops there.
            CheckBox1.Checked = True
        Else
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox5.Checked = False
            CheckBox85.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Version of second_check for group 64 to 68: ticking CheckBox65 turns CheckBox64 on, and
    ''' unticking it clears CheckBox66 to 68.
    ''' </summary>
    Private Sub auto_1_second_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox65.CheckedChanged
        If CheckBox65.Checked = True Then
            CheckBox64.Checked = True
        Else
            CheckBox66.Checked = False
            CheckBox67.Checked = False
            CheckBox68.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Version of second_check for group 69 to 73, keyed on CheckBox70.
    ''' </summary>
    Private Sub auto_2_second_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox70.CheckedChanged
        If CheckBox70.Checked = True Then
            CheckBox69.Checked = True
        Else
            CheckBox71.Checked = False
            CheckBox72.Checked = False
            CheckBox73.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Version of second_check for group 74 to 78, keyed on CheckBox75.
    ''' </summary>
    Private Sub auto_3_second_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox75.CheckedChanged
        If CheckBox75.Checked = True Then
            CheckBox74.Checked = True
        Else
            CheckBox76.Checked = False
            CheckBox77.Checked = False
            CheckBox78.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Version of second_check for group 79 to 83, keyed on CheckBox80.
    ''' </summary>
    Private Sub auto_4_second_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox80.CheckedChanged
        If CheckBox80.Checked = True Then
            CheckBox79.Checked = True
        Else
            CheckBox81.Checked = False
            CheckBox82.Checked = False
            CheckBox83.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Ticking CheckBox3 ticks CheckBox1 and CheckBox2. Setting CheckBox2 also fires second_check,
    ''' which sets CheckBox1 again; that is no change, so no further event follows. Unticking
    ''' CheckBox3 clears CheckBox4, 5 and 85.
    ''' </summary>
    Private Sub third_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            ' The colon puts two statements on one line. They run left to right, so CheckBox1 is
            ' set before CheckBox2.
            CheckBox1.Checked = True : CheckBox2.Checked = True
        Else
            CheckBox4.Checked = False
            CheckBox5.Checked = False
            CheckBox85.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Version of third_check for group 64 to 68: CheckBox66 pulls on 64 and 65, or clears 67 and
    ''' 68.
    ''' </summary>
    Private Sub auto_1_third_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox66.CheckedChanged
        If CheckBox66.Checked = True Then
            CheckBox64.Checked = True : CheckBox65.Checked = True
        Else
            CheckBox67.Checked = False
            CheckBox68.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Version of third_check for group 69 to 73, keyed on CheckBox71.
    ''' </summary>
    Private Sub auto_2_third_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox71.CheckedChanged
        If CheckBox71.Checked = True Then
            CheckBox69.Checked = True : CheckBox70.Checked = True
        Else
            CheckBox72.Checked = False
            CheckBox73.Checked = False
        End If
    End Sub
    Private Sub auto_3_third_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox76.CheckedChanged
        If CheckBox76.Checked = True Then
            CheckBox74.Checked = True : CheckBox75.Checked = True
        Else
            CheckBox77.Checked = False
            CheckBox78.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Version of third_check for group 79 to 83, keyed on CheckBox81.
    ''' </summary>
    Private Sub auto_4_third_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox81.CheckedChanged
        If CheckBox81.Checked = True Then
            CheckBox79.Checked = True : CheckBox80.Checked = True
        Else
            CheckBox82.Checked = False
            CheckBox83.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Ticking CheckBox4 makes sure CheckBox1, 2 and 3 are ticked. Unticking it clears CheckBox5
    ''' and CheckBox85, the only boxes after it in the chain.
    ''' </summary>
    Private Sub fourth_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            CheckBox1.Checked = True : CheckBox2.Checked = True : CheckBox3.Checked = True
        Else
            CheckBox5.Checked = False
            CheckBox85.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Version of fourth_check for group 64 to 68; CheckBox68 is the only box after CheckBox67, so
    ''' it is the only one cleared.
    ''' </summary>
    Private Sub auto_1_fourth_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox67.CheckedChanged
        If CheckBox67.Checked = True Then
            CheckBox64.Checked = True : CheckBox65.Checked = True : CheckBox66.Checked = True
        Else
            CheckBox68.Checked = False
        End If
    End Sub
    Private Sub auto_2_fourth_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox72.CheckedChanged
        If CheckBox72.Checked = True Then
            CheckBox69.Checked = True : CheckBox70.Checked = True : CheckBox71.Checked = True
        Else
            CheckBox73.Checked = False
        End If
    End Sub
    Private Sub auto_3_fourth_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox77.CheckedChanged
        If CheckBox77.Checked = True Then
            CheckBox74.Checked = True : CheckBox75.Checked = True : CheckBox76.Checked = True
        Else
            CheckBox78.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Version of fourth_check for group 79 to 83, keyed on CheckBox82.
    ''' </summary>
    Private Sub auto_4_fourth_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox82.CheckedChanged
        If CheckBox82.Checked = True Then
            CheckBox79.Checked = True : CheckBox80.Checked = True : CheckBox81.Checked = True
        Else
            CheckBox83.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Ticking CheckBox5 ticks all four boxes before it. Unticking it clears only CheckBox85, the
    ''' last box in this chain.
    ''' </summary>
    Private Sub fifth_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            CheckBox1.Checked = True : CheckBox2.Checked = True : CheckBox3.Checked = True : CheckBox4.Checked = True
        Else
            CheckBox85.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' CheckBox68 is the last box of its group, so there is nothing after it to clear, and only the
    ''' ticking branch exists. Example: starting with all boxes clear, ticking CheckBox68 leaves the
    ''' whole group, 64 to 68, ticked.
    ''' </summary>
    Private Sub auto_1_fifth_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox68.CheckedChanged
        If CheckBox68.Checked = True Then
            CheckBox64.Checked = True : CheckBox65.Checked = True : CheckBox66.Checked = True : CheckBox67.Checked = True
        End If
    End Sub
    Private Sub auto_2_fifth_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox73.CheckedChanged
        If CheckBox73.Checked = True Then
            CheckBox69.Checked = True : CheckBox70.Checked = True : CheckBox71.Checked = True : CheckBox72.Checked = True
        End If
    End Sub
    Private Sub auto_3_fifth_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox78.CheckedChanged
        If CheckBox78.Checked = True Then
            CheckBox74.Checked = True : CheckBox75.Checked = True : CheckBox76.Checked = True : CheckBox77.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Last box of the fourth group: ticking CheckBox83 ticks CheckBox79 to CheckBox82.
    ''' </summary>
    Private Sub auto_4_fifth_check(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox83.CheckedChanged
        If CheckBox83.Checked = True Then
            CheckBox79.Checked = True : CheckBox80.Checked = True : CheckBox81.Checked = True : CheckBox82.Checked = True
        End If
    End Sub
    ' Configure, beside Activate Mega Raffle, opens the window for prize places 6th to 50th.
    Private Sub Button23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button23.Click
        megaRaffle.Show()
    End Sub
    ''' <summary>
    ''' Lets the organiser pick a members list text file and puts its full path in TextBox63.
    ''' Button20, Button21 and Button22 do the same for TextBox64, TextBox70 and TextBox76.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Any error from the dialog is skipped, leaving TextBox63 as it was.
        On Error Resume Next
        Dim opFile As OpenFileDialog

        opFile = New OpenFileDialog
        ' The preset name "members" only fills the dialog's file name box; choosing another file
        ' replaces it.
        opFile.FileName = "members"
        opFile.DefaultExt = ".txt"
        ' Only *.txt files are listed. DefaultExt appends .txt to a typed name that has no
        ' extension.
        opFile.Filter = "Text documents (.txt)|*.txt"


        ' Only an OK result copies the path; Cancel, or closing the dialog, leaves the previous
        ' path in place.
        If opFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Only the full path is stored. The file is not opened or read here.
            TextBox63.Text = opFile.FileName
        End If
    End Sub
    Private Sub Button20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button20.Click
        On Error Resume Next
        Dim opFile As OpenFileDialog

        opFile = New OpenFileDialog
        opFile.FileName = "members"
        opFile.DefaultExt = ".txt"
        opFile.Filter = "Text documents (.txt)|*.txt"

        If opFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox64.Text = opFile.FileName
        End If
    End Sub
    Private Sub Button21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button21.Click
        On Error Resume Next
        Dim opFile As OpenFileDialog

        opFile = New OpenFileDialog
        opFile.FileName = "members"
        opFile.DefaultExt = ".txt"
        opFile.Filter = "Text documents (.txt)|*.txt"

        If opFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox70.Text = opFile.FileName
        End If
    End Sub
    ''' <summary>
    ''' The four member-list pickers share the preset name and the filter, so changing one without
    ''' the others makes them behave differently.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button22.Click
        On Error Resume Next
        Dim opFile As OpenFileDialog

        opFile = New OpenFileDialog
        opFile.FileName = "members"
        opFile.DefaultExt = ".txt"
        opFile.Filter = "Text documents (.txt)|*.txt"

        If opFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox76.Text = opFile.FileName
        End If
    End Sub

End Class
