Public Class frmPlay
    Dim intLow As Integer
    Dim intHigh As Integer

    Private Sub frmPlay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' tmStart has a 1000 ms interval, so playback starts about a second after the form loads
        ' rather than inside Load.
        tmStart.Start()
    End Sub

    ''' <summary>
    ''' Each Play routine runs its whole beep loop on the UI thread. This handler does not return,
    ''' and no further tick is raised, until playback ends.
    ''' </summary>
    Private Sub tmStart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmStart.Tick
        ' The choice is read from the default frmMain instance on each tick. If no option is
        ' checked, nothing plays and the timer fires again a second later.
        If frmMain.radLow.Checked = True Then
            PlayLowMelody()
        ElseIf frmMain.radMed.Checked = True Then
            PlayMediumMelody()
        ElseIf frmMain.radHi.Checked = True Then
            PlayHighMelody()
        ElseIf frmMain.radRandom.Checked = True Then
            PlayRandomMelody()
        End If
    End Sub

    ''' <summary>
    ''' The four Play routines differ only in their frequency bounds. Each one stops the timer and
    ''' closes the form at the end, even after an error.
    ''' </summary>
    Private Sub PlayLowMelody()
        Dim intCtr As Integer
        Dim objRand As New Random
        ' Val returns 0 for non-numeric text, so no beeps play. The Double result is rounded into
        ' this Integer; for example, 1.5 minutes gives 180 beeps.
        Dim intMaxBeep As Integer

        Try
            ' Random.Next excludes the upper bound, so frequencies run from intLow to intHigh - 1.
            ' Console.Beep accepts 37 to 32767 Hz, and 32000 keeps every range inside that.
            intLow = 19000
            intHigh = 25000

            ' get total number of loops to get the duration to play in minutes. Each beep play for half a second so the divisor is 0.5sec.
            ' Also, each beep only lasted 0.5 sec, that is why this is another divisor. For example, if the duration given is 10 min and 
            ' each beep only lasted for 0.5 sec, in one minute there is 120 beeps. tenth minutes is equal to 1200 beeps.
            intMaxBeep = Val(frmMain.cboDuration.Text) * 60 / 0.5

            ' Play looping which sound will end after how many loop entered by user on the form
            For intCtr = 1 To intMaxBeep
                ' playing sound by beeping with random frequency on variable intLow and intHigh
                Console.Beep(objRand.Next(intLow, intHigh), 500)
            Next

        Catch ex As Exception
            tmStart.Stop()
            MsgBox(Err.Number & ":" & Err.Description)
        End Try

        ' stop timer
        tmStart.Stop()
        tmStart.Enabled = False
        ' Closing ends the notice's ShowDialog and enables frmMain again. The timer is stopped
        ' first so it cannot tick again.
        Me.Close()
    End Sub

    Private Sub PlayMediumMelody()
        Dim intCtr As Integer
        Dim objRand As New Random
        Dim intMaxBeep As Integer

        Try
            intLow = 20000
            intHigh = 28000

            ' get total number of loops to get the duration to play in minutes. Each beep play for half a second so the divisor is 0.5sec.
            ' Also, each beep only lasted 0.5 sec, that is why this is another divisor. For example, if the duration given is 10 min and 
            ' each beep only lasted for 0.5 sec, in one minute there is 120 beeps. tenth minutes is equal to 1200 beeps.
            intMaxBeep = Val(frmMain.cboDuration.Text) * 60 / 0.5

            ' Play looping which sound will end after how many loop entered by user on the form
            For intCtr = 1 To intMaxBeep
                ' playing sound by beeping with random frequency on variable intLow and intHigh
                Console.Beep(objRand.Next(intLow, intHigh), 500)
            Next


        Catch ex As Exception
            tmStart.Stop()
            MsgBox(Err.Number & ":" & Err.Description)
        End Try

        ' stop timer
        tmStart.Stop()
        tmStart.Enabled = False
        Me.Close()
    End Sub

    Private Sub PlayHighMelody()
        Dim intCtr As Integer
        Dim objRand As New Random
        Dim intMaxBeep As Integer

        Try
            intLow = 25000
            intHigh = 32000

            ' get total number of loops to get the duration to play in minutes. Each beep play for half a second so the divisor is 0.5sec.
            ' Also, each beep only lasted 0.5 sec, that is why this is another divisor. For example, if the duration given is 10 min and 
            ' each beep only lasted for 0.5 sec, in one minute there is 120 beeps. tenth minutes is equal to 1200 beeps.
            intMaxBeep = Val(frmMain.cboDuration.Text) * 60 / 0.5

            ' Play looping which sound will end after how many loop entered by user on the form
            For intCtr = 1 To intMaxBeep
                ' playing sound by beeping with random frequency on variable intLow and intHigh
                Console.Beep(objRand.Next(intLow, intHigh), 500)
            Next

        Catch ex As Exception
            tmStart.Stop()
            MsgBox(Err.Number & ":" & Err.Description)
        End Try

        ' stop timer
        tmStart.Stop()
        tmStart.Enabled = False
        Me.Close()
    End Sub

    Private Sub PlayRandomMelody()
        Dim intCtr As Integer
        Dim objRand As New Random
        Dim intMaxBeep As Integer

        Try
            intLow = 20000
            intHigh = 32000

            ' get total number of loops to get the duration to play in minutes. Each beep play for half a second so the divisor is 0.5sec.
            ' Also, each beep only lasted 0.5 sec, that is why this is another divisor. For example, if the duration given is 10 min and 
            ' each beep only lasted for 0.5 sec, in one minute there is 120 beeps. tenth minutes is equal to 1200 beeps.
            intMaxBeep = Val(frmMain.cboDuration.Text) * 60 / 0.5

            ' Play looping which sound will end after how many loop entered by user on the form
            For intCtr = 1 To intMaxBeep
                ' playing sound by beeping with random frequency on variable intLow and intHigh
                Console.Beep(objRand.Next(intLow, intHigh), 500)
            Next

        Catch ex As Exception
            tmStart.Stop()
            MsgBox(Err.Number & ":" & Err.Description)
        End Try

        ' stop timer
        tmStart.Stop()
        tmStart.Enabled = False
        Me.Close()
    End Sub
End Class
