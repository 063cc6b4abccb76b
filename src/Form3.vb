''' <summary>
''' Runs a stopwatch: Start stores the current time and enables the timer, and each tick recomputes
''' elapsed time from that stored start, then writes zero-padded parts to the labels. Stop disables
''' the timer and leaves the last reading shown. Reset zeroes the display and restarts from now
''' without touching the timer. Closing or hiding the form unchecks the menu item on Form1 that
''' shows it.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Reference point for every elapsed-time reading; Start and Reset overwrite it before
    ''' counting.
    ''' </summary>
    Dim startTime As DateTime = Now
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1.Enabled = True
        Button1.Enabled = False
        Button2.Enabled = True
        Day.Text = "0"
        Hour.Text = "00"
        Minute.Text = "00"
        Second.Text = "00"
        ms.Text = "000"
        startTime = Now
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button1.Enabled = True
        Button2.Enabled = False
        Timer1.Enabled = False
        startTime = Now
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Elapsed time comes from the clock, so a late or missed tick does not skew the reading.
        Dim timeTaken As TimeSpan = System.DateTime.Now.Subtract(startTime)
        Second.Text = timeTaken.Seconds.ToString

        Minute.Text = timeTaken.Minutes.ToString
        Hour.Text = timeTaken.Hours.ToString
        Day.Text = timeTaken.Days.ToString
        ms.Text = timeTaken.Milliseconds

        If Val(Hour.Text) < 10 Then
            Hour.Text = "0" & Val(Hour.Text)
        End If

        If Val(Minute.Text) < 10 Then
            Minute.Text = "0" & Val(Minute.Text)
        End If


        If Val(Second.Text) < 10 Then
            Second.Text = "0" & Val(Second.Text)
        End If

        ' Pads milliseconds to three digits, e.g. 7 becomes "007" and 45 becomes "045".
        If Val(ms.Text) < 10 Then
            ms.Text = "00" & Val(ms.Text)
        ElseIf Val(ms.Text) < 100 Then
            ms.Text = "0" & Val(ms.Text)
        End If

        If Val(ms.Text) = 0 Then
            ms.Text = "000"
        End If

    End Sub

    Private Sub Form_closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Form1.ShowTimerToolStripMenuItem.CheckState = CheckState.Unchecked

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form1.ShowTimerToolStripMenuItem.CheckState = CheckState.Unchecked
        Hide()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Leaves Timer1 running, so a running count restarts from zero on the next tick.
        Day.Text = "0"
        Hour.Text = "00"
        Minute.Text = "00"
        Second.Text = "00"
        ms.Text = "000"
        startTime = Now
    End Sub
End Class
