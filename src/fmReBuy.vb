''' <summary>
''' Lets tickets be re-bought after a reverse raffle draw has been partly run. On load it shows the
''' ticket total, the numbers still live and the current odds. The calculate button suggests a
''' re-buy price. Saving logs the re-bought tickets, stores the drawn numbers not re-bought as
''' exclusions and clears the recovery flag.
''' </summary>
Public Class fmReBuy

    Private Sub saveButton_Click(sender As Object, e As EventArgs) Handles saveButton.Click
        On Error Resume Next
        Dim ticketFile = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\ClubRaffle.log"
        Dim wr As New IO.StreamWriter(ticketFile, True)
        wr.WriteLine("TICKETS HAVE BEEN RE-BOUGHT")
        wr.WriteLine(lms_ticks_backindraw.Text)
        wr.Close()
        'disable the reverse raffle start button
        With main
            .Button5.Enabled = False
        End With
        'The exclusion list will be equal to the original draw - ( tickets not re-bought )
        Dim rbnumbers As String = ""
        Dim sNew() As String
        Dim strArrayFull() As Object
        Dim strTemp As String = ""
        ' Wrapping the list and each number in commas keeps 1 from matching 12, so the list must
        ' be comma-separated without spaces.
        Dim repurchasedTickets As String = "," & lms_ticks_backindraw.Text & ","
        Dim countLoops As Integer
        countLoops = My.Settings.lms_last - My.Settings.lms_start
        ' Holds one slot per ticket from lms_start to lms_last. Copy errors are skipped under
        ' Resume Next, so a shorter saved list leaves empty slots.
        ReDim strArrayFull(countLoops) 'Set array Size
        sNew = Split(My.Settings.recover_rlms, ";")
        Dim x As Integer
        For x = 0 To countLoops
            strArrayFull(x) = sNew(x) 'Read recover_rlms into array
        Next
        On Error GoTo 0
        Dim y As Integer
        ' Only the first recover_seqStart entries have been drawn. For example, drawn 3,5,7 with
        ' 3,7 re-bought gives exclusions 5.
        For y = 0 To My.Settings.recover_seqStart - 1 'remove the backed out draw from array
            strTemp = "," + strArrayFull(y).ToString + ","
            If Not repurchasedTickets.Contains(strTemp) Then
                rbnumbers = rbnumbers & strArrayFull(y).ToString + ","
            End If
        Next
        If Len(rbnumbers) > 0 Then rbnumbers = rbnumbers.Remove(Len(rbnumbers) - 1, 1)

        'Save the reverse raffle exclusion numbers.
        My.Settings.lms_excl_nums = rbnumbers
        'set to say that the raffle has been re-bought
        My.Settings.lms_rebuy = True
        My.Settings.recover = False
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub cancelButton_Click(sender As Object, e As EventArgs) Handles canButton.Click
        Me.Close()
    End Sub

    Private Sub fmReBuy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'get last draw and calculate all
        Dim tot_tix, num_live As Integer
        tot_tix = My.Settings.lms_last - My.Settings.lms_start + 1
        ' Drawn tickets are no longer live. For example, 100 tickets with 60 drawn leaves 40,
        ' shown as 2.5 % odds.
        num_live = (My.Settings.lms_last - My.Settings.lms_start + 1) - My.Settings.recover_seqStart
        tot_lms_nums.Text = CStr(tot_tix)
        lms_live_nums.Text = CStr(num_live)
        'calculate current odds.
        Dim percentage As Decimal
        If num_live > 0 Then
            percentage = 1 / num_live * 100
            lms_curr_odds.Text = Math.Round(percentage, 4).ToString & " %"
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Text that fails to convert is skipped and stays 0, so the check below fails.
        On Error Resume Next
        Dim tickPrice As Decimal, tot_re_buy, tot_lms_tix, live_tix, RR_price As Integer
        tickPrice = lms_tick_price.Text
        tot_re_buy = lms_ticks_rebuy.Text
        tot_lms_tix = tot_lms_nums.Text
        live_tix = lms_live_nums.Text
        If tickPrice > 0 And tot_re_buy > 0 Then
            ' Spreads the full takings over live plus re-bought tickets, kept as an Integer. For
            ' example, price 2, 100 tickets, 40 live and 10 re-bought gives 4.
            RR_price = ((tickPrice * tot_lms_tix) / (live_tix + tot_re_buy))
            lms_rebuy_rrp.Text = (CStr(RR_price))
        End If
    End Sub

End Class
