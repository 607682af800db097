' Runs three kinds of five-prize draw on the main form and shows the results in Label12 through
' Label8: a member draw that picks lines from a text file, an LMS draw that shuffles a whole
' number range and can resume after a restart, and a raffle that picks five numbers from a range.
' Each draw handler turns the buttons off, creates the speech voice, and calls setupScreen, which
' runs readOptions and then shows the label rows the drawFirst to drawFifth flags select. The
' handler then fills the shared txt and seq fields. The member draw and the raffle start Timer3
' when their picks succeed, while the LMS draw shows Button5 instead. All four distinct-pick loops
' of one draw share the seqError retry count, and reaching 500 calls optError; the LMS order and a
' recover flag persist in My.Settings until subClose clears the flag.
Imports System.IO.File
Imports System.Deployment.Application
Imports System.Security

Partial Public Class main
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' txtFirst to txtFifth hold the five results as text; the member draw fills them from file
    ''' lines, the raffle from random numbers, and txtDummy takes each member line that is not
    ''' picked.
    ''' </summary>
    Private txtFirst As String
    Private txtSecond As String
    Private txtThird As String
    Private txtFourth As String
    Private txtFifth As String
    Private txtDummy As String
    ''' <summary>
    ''' seqFirst to seqFifth are the member draw's picked slot numbers, each from 1 to seqEnd, and
    ''' never equal to one another unless the retry limit was hit.
    ''' </summary>
    Private seqFirst As Integer
    Private seqSecond As Integer
    Private seqThird As Integer
    Private seqFourth As Integer
    Private seqFifth As Integer
    Private seqGolfer As Integer
    Private seqDraw As Integer
    ''' <summary>
    ''' Retry count shared by all four pick loops of one draw, so the limit of 500 covers the whole
    ''' draw and not each loop.
    ''' </summary>
    Private seqError As Integer
    Private membersFile As String
    Private rafflePrefix As String
    Private lmsPrefix As String
    Private killOne As String
    Private drawFirst As Boolean
    Private drawSecond As Boolean
    Private drawThird As Boolean
    Private drawFourth As Boolean
    Private drawFifth As Boolean
    Private verbalSounds As Boolean
    ''' <summary>
    ''' Percent of the padded member slots that lie past the end of the file; the member draw clamps
    ''' it to 0 to 95 before use.
    ''' </summary>
    Private outOfBounds As Integer
    Private raffleStart As Integer
    Private raffleLast As Integer
    Private lmsLast As Integer
    Private lmsStart As Integer
    Private countdown As Integer
    Private seqEnd As Integer
    Private seqStart As Integer
    ''' <summary>
    ''' Shuffled LMS order with index 0 drawn first; it is saved to My.Settings.recover_rlms so a
    ''' restart can reload it.
    ''' </summary>
    Private rlms As Integer()
    ''' <summary>
    ''' Late-bound speech voice; each draw handler creates it before any optError call can speak
    ''' through it.
    ''' </summary>
    Private SAPI As Object
    Private recover_string As String()
    Private recoverLMS As Boolean
    ''' <summary>
    ''' Each draw handler sets exactly one of isMD, isLMS and isRAF to True and the other two to
    ''' False.
    ''' </summary>
    Private isLMS As Boolean
    Private isMD As Boolean
    Private isRAF As Boolean
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    'Subroutines and Functions
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The existence check is on My.Settings.orig_members_file, while both reading passes below
        ' open membersFile.
        If System.IO.File.Exists(My.Settings.orig_members_file) = True Then
            isMD = True
            isLMS = False
            isRAF = False
            ' Created before any picking so optError can speak if the retries run out.
            SAPI = CreateObject("SAPI.spvoice")
            buttons_Off()
            seqDraw = 5
            ' setupScreen runs readOptions, and membersFile, outOfBounds and the draw flags are
            ' read only after this call.
            setupScreen(1)
            seqGolfer = countdown
            seqEnd = 0
            TableLayoutPanel2.Visible = True
            ' The first pass only counts lines into seqEnd; txtFirst is overwritten here and reset
            ' before the second pass.
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(membersFile)
                Do Until MyReader.EndOfData = True
                    txtFirst = MyReader.ReadLine
                    seqEnd = seqEnd + 1
                Loop
                ' The clamp keeps 100 - outOfBounds from reaching zero on the next line and keeps
                ' the padding from going negative.
                If outOfBounds < 0 Then outOfBounds = 0
                ' The / operator divides as Double and the sum is rounded when stored in the
                ' Integer seqEnd: 50 lines with outOfBounds = 10 gives 50 + 5.56, stored as 56.
                If outOfBounds > 95 Then outOfBounds = 95
                ' Pads the slot count so outOfBounds percent of the slots lie past the last line of
                ' the file. For example, 80 lines with outOfBounds = 20 gives 80 + (80 / 80) * 20 =
                ' 100 slots, and picks 81 to 100 show "Out Of Bounds".
                seqEnd = seqEnd + (seqEnd / (100 - outOfBounds)) * outOfBounds
            End Using
            Randomize()
            ' Int truncates the scaled value, so each pick falls evenly in 1 to seqEnd.
            ' Five distinct picks need at least five slots.
            seqFifth = Int(seqEnd * Rnd()) + 1
            seqFourth = Int(seqEnd * Rnd()) + 1
            ' When seqError reaches 500, optError runs once and every later loop condition fails
            ' at once, so the remaining picks stay unchecked.
            seqError = 1
            Do While seqFifth = seqFourth And seqError < 500
                seqFourth = Int(seqEnd * Rnd()) + 1
                seqError = seqError + 1
                If seqError = 500 Then Call optError()
            Loop
            seqThird = Int(seqEnd * Rnd()) + 1
            Do While (seqThird = seqFourth Or seqThird = seqFifth) And seqError < 500
                seqThird = Int(seqEnd * Rnd()) + 1
                seqError = seqError + 1
                If seqError = 500 Then Call optError()
            Loop
            seqSecond = Int(seqEnd * Rnd()) + 1
            Do While (seqSecond = seqFourth Or seqSecond = seqFifth Or seqSecond = seqThird) And seqError < 500
                seqSecond = Int(seqEnd * Rnd()) + 1
                seqError = seqError + 1
                If seqError = 500 Then Call optError()
            Loop
            seqFirst = Int(seqEnd * Rnd()) + 1
            Do While (seqFirst = seqSecond Or seqFirst = seqFourth Or seqFirst = seqFifth Or seqFirst = seqThird) And seqError < 500
                seqFirst = Int(seqEnd * Rnd()) + 1
                seqError = seqError + 1
                If seqError = 500 Then Call optError()
            Loop
            ' On failure Timer3 stays off, but the labels below are still filled.
            If seqError < 500 Then Timer3.Enabled = True
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(membersFile)
                txtFirst = "Out Of Bounds"
                txtSecond = "Out Of Bounds"
                txtThird = "Out Of Bounds"
                txtFourth = "Out Of Bounds"
                txtFifth = "Out Of Bounds"
                Do Until MyReader.EndOfData = True
                    ' LineNumber is the 1-based number of the line about to be read, so testing it
                    ' before ReadLine matches the picked line. Picks are distinct, so at most one
                    ' branch fits a line, and a pick above the line count leaves its "Out Of
                    ' Bounds" text.
                    If MyReader.LineNumber = seqFifth Then
                        txtFifth = MyReader.ReadLine
                    ElseIf MyReader.LineNumber = seqFourth Then
                        txtFourth = MyReader.ReadLine
                    ElseIf MyReader.LineNumber = seqThird Then
                        txtThird = MyReader.ReadLine
                    ElseIf MyReader.LineNumber = seqSecond Then
                        txtSecond = MyReader.ReadLine
                    ElseIf MyReader.LineNumber = seqFirst Then
                        txtFirst = MyReader.ReadLine
                    Else
                        txtDummy = MyReader.ReadLine
                    End If
                Loop
            End Using
            ' With reverse on, Label12 shows the first pick and Label8 the fifth; otherwise
            ' Label12 shows the fifth and Label8 the first.
            If My.Settings.reverse = True Then
                Label12.Text = txtFirst
                Label11.Text = txtSecond
                Label10.Text = txtThird
                Label9.Text = txtFourth
                Label8.Text = txtFifth
            Else
                Label12.Text = txtFifth
                Label11.Text = txtFourth
                Label10.Text = txtThird
                Label9.Text = txtSecond
                Label8.Text = txtFirst
            End If
            ' Names over 22 characters get 12 point, 19 to 22 get 16 point and shorter ones 18
            ' point; a 20-character name gets 16.
            If Label12.Text.Length > 22 Then
                Label12.Font = New Font("Arial Narrow", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ElseIf Label12.Text.Length > 18 Then
                Label12.Font = New Font("Arial Narrow", 16, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Else
                Label12.Font = New Font("Arial Narrow", 18, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            End If
            If Label11.Text.Length > 22 Then
                Label11.Font = New Font("Arial Narrow", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ElseIf Label11.Text.Length > 18 Then
                Label11.Font = New Font("Arial Narrow", 16, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Else
                Label11.Font = New Font("Arial Narrow", 18, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            End If
            If Label10.Text.Length > 22 Then
                Label10.Font = New Font("Arial Narrow", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ElseIf Label10.Text.Length > 18 Then
                Label10.Font = New Font("Arial Narrow", 16, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Else
                Label10.Font = New Font("Arial Narrow", 18, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            End If
            If Label9.Text.Length > 22 Then
                Label9.Font = New Font("Arial Narrow", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ElseIf Label9.Text.Length > 18 Then
                Label9.Font = New Font("Arial Narrow", 16, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Else
                Label9.Font = New Font("Arial Narrow", 18, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            End If
            If Label8.Text.Length > 22 Then
                Label8.Font = New Font("Arial Narrow", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ElseIf Label8.Text.Length > 18 Then
                Label8.Font = New Font("Arial Narrow", 16, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Else
                Label8.Font = New Font("Arial Narrow", 18, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            End If
        Else
            ' This path returns without calling buttons_Off, so the buttons stay usable.
            MsgBox("I’m sorry you have not provided a valid list of members to select from. Please set this file in OPTIONS prior to making this selection.", MsgBoxStyle.OkOnly, "ERROR")
        End If
    End Sub
    ''' <summary>
    ''' Builds a random order of every number from lmsStart to lmsLast, or reloads the saved one
    ''' when My.Settings.recover is set, shows the last five of that order as the results and leaves
    ''' Button5 to run the draw.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        isMD = False
        isLMS = True
        isRAF = False
        SAPI = CreateObject("SAPI.spvoice")
        buttons_Off()
        seqDraw = 5
        setupScreen(2)
        seqGolfer = countdown
        TableLayoutPanel2.Visible = True
        Randomize()
        ' One less than the count of numbers: a range of 1 to 50 gives 49.
        seqEnd = lmsLast - lmsStart
        TextBox1.Text = ""
        If My.Settings.recover = True Then
            ' recover_seqStart counts from 1, so seqStart is the number of entries already drawn;
            ' a saved value of 4 replays rlms(0) to rlms(2) below.
            seqStart = My.Settings.recover_seqStart - 1
            recoverLMS = True
        Else
            seqStart = 0
        End If
        ' Needs at least five numbers; 1 to 4 gives 3 and stops here after setupScreen has already
        ' laid out the screen.
        If lmsLast - lmsStart < 4 Then
            Call optError()
            Exit Sub
        End If
        ' The range lmsStart to lmsLast is inclusive, so the arrays hold lastnum + 1 entries.
        Dim lastnum As Integer = lmsLast - lmsStart 'The end number for each array
        Dim index As Integer = 0
        Dim loopone As Integer = 0
        ' updated_numbers holds the numbers not yet placed in rlms and shrinks by one on each
        ' shuffle pass.
        Dim updated_numbers(lastnum) As Object
        ReDim rlms(lastnum)
        If My.Settings.recover = True Then
            ' The saved string ends with ";", so Split yields one extra empty element, which the
            ' loop never reads; the saved order must hold at least lastnum + 1 entries, so the
            ' range must match the one saved.
            recover_string = Split(My.Settings.recover_rlms, ";")
            For n = 0 To lastnum
                rlms(n) = recover_string(n)
            Next
            For f = 0 To seqStart - 1
                index = rlms(f)
                ' killOne uses the same "000" format SetText gives the panel labels, so pickOne
                ' can match it; each replayed number is listed as "1 :  007" style lines in
                ' TextBox1.
                killOne = index.ToString("000")
                pickOne(FlowLayoutPanel2)
                TextBox1.Text = TextBox1.Text + (f + 1).ToString + " :  " + killOne + Environment.NewLine
            Next
        End If
        For n = 0 To lastnum
            updated_numbers(n) = (lmsStart + n) 'populate the entire updated_numbers array
        Next
        If My.Settings.recover = False Then
            ' Each pass picks a random slot among the lastnum + 1 numbers left, appends it to
            ' rlms, moves the last remaining number into the gap and shrinks the array, so no
            ' number repeats. For 1 to 5 the first pass picks from five and the fourth from two,
            ' and the one number left goes to rlms(4) just after the loop.
            Do While lastnum > 0
                index = Int((lastnum + 1) * Rnd())
                rlms(loopone) = updated_numbers(index) 'copy random entry to tally array
                updated_numbers(index) = updated_numbers(lastnum)
                lastnum = lastnum - 1
                loopone = loopone + 1
                ReDim Preserve updated_numbers(lastnum)
                index = rlms(loopone - 1)
            Loop
            rlms(lmsLast - lmsStart) = updated_numbers(0)
            lastnum = lmsLast - lmsStart
            ' Only a fresh shuffle is saved; a recovered draw keeps the stored string as it was.
            My.Settings.recover_rlms = ""
            For i = 0 To lastnum
                My.Settings.recover_rlms = My.Settings.recover_rlms + rlms(i).ToString + ";"
            Next
        End If
        ' The last five entries of the shuffled order are the winners. The check above keeps
        ' lmsLast - lmsStart at least 4, so the indexes below do not go negative.
        If lmsPrefix = "" Then
            index = rlms(lmsLast - lmsStart - 4)
            Label12.Text = index.ToString("000")
            index = rlms(lmsLast - lmsStart - 3)
            Label11.Text = index.ToString("000")
            index = rlms(lmsLast - lmsStart - 2)
            Label10.Text = index.ToString("000")
            index = rlms(lmsLast - lmsStart - 1)
            Label9.Text = index.ToString("000")
            index = rlms(lmsLast - lmsStart)
            Label8.Text = index.ToString("000")
        Else
            index = rlms(lmsLast - lmsStart - 4)
            Label12.Text = lmsPrefix + "-" + index.ToString("000")
            index = rlms(lmsLast - lmsStart - 3)
            Label11.Text = lmsPrefix + "-" + index.ToString("000")
            index = rlms(lmsLast - lmsStart - 2)
            Label10.Text = lmsPrefix + "-" + index.ToString("000")
            index = rlms(lmsLast - lmsStart - 1)
            Label9.Text = lmsPrefix + "-" + index.ToString("000")
            index = rlms(lmsLast - lmsStart)
            Label8.Text = lmsPrefix + "-" + index.ToString("000")
        End If
        ' The button text is chosen from the recover flag before the flag is forced to True below.
        If My.Settings.recover = True Then
            Button5.Text = "Continue"
        Else
            Button5.Text = "Start The Draw"
        End If
        Button5.Visible = True
        ' The flag stays True after this draw, so the next Button2 click reloads this same order
        ' until subClose clears it.
        My.Settings.recover = True
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Numbers the panel's labels in control order, starting at lmsStart. Every control, not only
    ''' labels, uses up a number. Labels past lmsLast stay as HideControl left them.
    ''' </summary>
    Private Sub SetText(ByVal container As Control)
        Dim index As Integer = lmsStart
        For Each ctrl As Control In container.Controls
            If index <= lmsLast Then
                If TypeOf ctrl Is Label Then
                    ctrl.Text = index.ToString("000")
                    ctrl.BackColor = Drawing.Color.Black
                    ctrl.Visible = True
                End If
                index = index + 1
            End If
        Next
    End Sub
    ''' <summary>
    ''' Turns red every panel label whose text equals killOne exactly, so killOne must carry the
    ''' "000" format and no prefix, as the panel labels do.
    ''' </summary>
    Private Sub pickOne(ByVal container As Control)
        For Each ctrl As Control In container.Controls
            If TypeOf ctrl Is Label Then
                If ctrl.Text = killOne Then
                    ctrl.BackColor = Drawing.Color.Red
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Disables the draw and Options buttons while a draw runs, so no second draw starts mid-draw.
    ''' </summary>
    Private Sub buttons_Off()
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False
    End Sub
    ''' <summary>
    ''' Re-enables the four buttons; optError calls it so a failed draw does not leave the form
    ''' locked.
    ''' </summary>
    Private Sub buttons_On()
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
    End Sub
    ''' <summary>
    ''' Hides only labels; setupScreen runs it before SetText so labels beyond lmsLast stay hidden.
    ''' </summary>
    Private Sub HideControl(ByVal container As Control)
        For Each ctrl As Control In container.Controls
            If TypeOf ctrl Is Label Then
                ctrl.Visible = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Speak flag 1 makes SAPI speak asynchronously, so the message box shows without waiting for
    ''' the speech. Volume 100 is the top of SAPI's 0 to 100 range and Rate -3 is slower than the
    ''' default 0.
    ''' </summary>
    Private Sub optError()
        If verbalSounds = True Then
            With SAPI
                .Volume = 100
                .Rate = -3
                .Speak("Error", 1)
            End With
        End If
        buttons_On()
        MsgBox("I’m sorry you have not provided sufficient numbers for me to choose from. Check your Option settings.", MsgBoxStyle.OkOnly, "ERROR")
    End Sub
    Private Sub setupScreen(ByVal x As Integer)
        ' readOptions runs before the draw flags below and the draw handlers' fields are read.
        readOptions()
        TableLayoutPanel2.Visible = False
        Label2.Visible = True
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        Label6.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label9.Visible = False
        Label10.Visible = False
        Label11.Visible = False
        Label12.Visible = False
        Label13.Visible = False
        Label14.Visible = False
        Label15.Visible = False
        Label16.Visible = False
        Label17.Visible = False
        ' Each flag shows a pair of labels: Label3 with Label13 for the first prize up to Label7
        ' with Label17 for the fifth, while the result labels Label8 to Label12 stay hidden here.
        If drawFirst = True Then
            Label3.Visible = True
            Label13.Visible = True
        End If
        If drawSecond = True Then
            Label4.Visible = True
            Label14.Visible = True
        End If
        If drawThird = True Then
            Label5.Visible = True
            Label15.Visible = True
        End If
        If drawFourth = True Then
            Label6.Visible = True
            Label16.Visible = True
        End If
        If drawFifth = True Then
            Label7.Visible = True
            Label17.Visible = True
        End If
        ' Only the LMS draw passes 2; the member draw and the raffle pass 1 and 3 and get the
        ' number panel hidden.
        If x = 2 Then 'Little Man System
            HideControl(FlowLayoutPanel2)
            SetText(FlowLayoutPanel2)
            FlowLayoutPanel2.Visible = True
            Label218.Visible = True
        Else
            FlowLayoutPanel2.Visible = False
            Label218.Visible = False
        End If
        TableLayoutPanel2.Visible = True
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        isMD = False
        isLMS = False
        isRAF = True
        buttons_Off()
        seqDraw = 5
        setupScreen(3)
        seqGolfer = countdown
        Randomize()
        ' Created before the picks below, since any of them can reach optError.
        SAPI = CreateObject("SAPI.spvoice")
        ' Int truncates the scaled value, so picks fall evenly in raffleStart to raffleLast
        ' inclusive. Picks are compared as text. The range must hold at least five numbers: for
        ' example, raffleStart = 1 and raffleLast = 4 gives only four values, so the retries run out
        ' and the error shows.
        txtFifth = CInt(Int((raffleLast - raffleStart + 1) * Rnd()) + raffleStart).ToString
        txtFourth = CInt(Int((raffleLast - raffleStart + 1) * Rnd()) + raffleStart).ToString
        seqError = 1
        ' The shared seqError count limits the whole raffle to 500 retries, as in the member draw.
        Do While (txtFifth = txtFourth) And seqError < 500
            txtFourth = CInt(Int((raffleLast - raffleStart + 1) * Rnd()) + raffleStart).ToString
            seqError = seqError + 1
            If seqError = 500 Then Call optError()
        Loop
        txtThird = CInt(Int((raffleLast - raffleStart + 1) * Rnd()) + raffleStart).ToString
        Do While (txtThird = txtFourth Or txtThird = txtFifth) And seqError < 500
            txtThird = CInt(Int((raffleLast - raffleStart + 1) * Rnd()) + raffleStart).ToString
            seqError = seqError + 1
            If seqError = 500 Then Call optError()
        Loop
        txtSecond = CInt(Int((raffleLast - raffleStart + 1) * Rnd()) + raffleStart).ToString
        Do While (txtSecond = txtFourth Or txtSecond = txtFifth Or txtSecond = txtThird) And seqError < 500
            txtSecond = CInt(Int((raffleLast - raffleStart + 1) * Rnd()) + raffleStart).ToString
            seqError = seqError + 1
            If seqError = 500 Then Call optError()
        Loop
        txtFirst = CInt(Int((raffleLast - raffleStart + 1) * Rnd()) + raffleStart).ToString
        Do While (txtFirst = txtSecond Or txtFirst = txtFourth Or txtFirst = txtFifth Or txtFirst = txtThird) And seqError < 500
            txtFirst = CInt(Int((raffleLast - raffleStart + 1) * Rnd()) + raffleStart).ToString
            seqError = seqError + 1
            If seqError = 500 Then Call optError()
        Loop
        ' Same label order as the member draw; a non-empty rafflePrefix is joined to each number
        ' with "-".
        If My.Settings.reverse = True Then
            If rafflePrefix = "" Then
                Label12.Text = txtFirst
                Label11.Text = txtSecond
                Label10.Text = txtThird
                Label9.Text = txtFourth
                Label8.Text = txtFifth
            Else
                Label12.Text = rafflePrefix + "-" + txtFirst
                Label11.Text = rafflePrefix + "-" + txtSecond
                Label10.Text = rafflePrefix + "-" + txtThird
                Label9.Text = rafflePrefix + "-" + txtFourth
                Label8.Text = rafflePrefix + "-" + txtFifth
            End If
        Else
            If rafflePrefix = "" Then
                Label12.Text = txtFifth
                Label11.Text = txtFourth
                Label10.Text = txtThird
                Label9.Text = txtSecond
                Label8.Text = txtFirst
            Else
                Label12.Text = rafflePrefix + "-" + txtFifth
                Label11.Text = rafflePrefix + "-" + txtFourth
                Label10.Text = rafflePrefix + "-" + txtThird
                Label9.Text = rafflePrefix + "-" + txtSecond
                Label8.Text = rafflePrefix + "-" + txtFirst
            End If
        End If
        ' On failure Timer3 stays off, though the labels above were filled.
        If seqError < 500 Then Timer3.Enabled = True
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Show opens the options form without blocking, so the main form stays usable while it is
        ' open.
        fmOptions.Show()
    End Sub
    Private Sub subClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubClose.Click
        If MsgBox("Are You Sure ?", MsgBoxStyle.OkCancel, "Exit") = vbOK Then
            ' Clearing the flag before saving makes the next LMS draw start from a fresh shuffle
            ' instead of the saved order.
            My.Settings.recover = False
            My.Settings.Save()
            Me.Close()
        End If
    End Sub
    Private Sub About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About.Click
        ' Shown without blocking, like the options form.
        AboutBox1.Show()
    End Sub
End Class
