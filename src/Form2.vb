''' <summary>
''' Shows a live clock: on each timer tick it reads the current time once and writes it into text
''' boxes as a zero-padded 12-hour time with AM/PM, a padded day followed by a comma, and
''' three-letter weekday and month names. Closing the window by its button or any other way unchecks
''' Form1's Show menu item.
''' </summary>
Public Class Form2

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Populate output boxes, all from one reading of the clock so that they agree
        Dim moment As DateTime = DateTime.Now
        Hour.Text = moment.Hour
        Minute.Text = moment.Minute
        Second.Text = moment.Second
        Month.Text = moment.Month
        Day.Text = moment.Day
        Year.Text = moment.Year
        Weekday.Text = moment.DayOfWeek

        ' Data formating
        If Hour.Text > 11 Then
            ' Hours 12 to 23 become 0 to 11, so 13 shows as 1 PM and noon's 0 becomes 12 on the
            ' next line.
            Hour.Text = Val(Hour.Text) - 12
            If Hour.Text = 0 Then Hour.Text = 12
            AMPM.Text = "PM"
        Else
            ' Midnight, hour 0, shows as 12 AM.
            If Hour.Text = 0 Then Hour.Text = 12
            AMPM.Text = "AM"
        End If

        ' Pads single digits after the 12-hour conversion, so 7 becomes "07".
        If Hour.Text < 10 Then Hour.Text = "0" + Hour.Text
        If Minute.Text < 10 Then Minute.Text = "0" + Minute.Text
        If Second.Text < 10 Then Second.Text = "0" + Second.Text
        If Val(Day.Text) < 10 Then
            Day.Text = "0" + Day.Text + ","
        Else
            Day.Text = Day.Text + ","
        End If
        ' Weekday holds DayOfWeek as a number, 0 for Sunday through 6 for Saturday.
        If Weekday.Text = "0" Then Weekday.Text = "Sun,"
        If Weekday.Text = "1" Then Weekday.Text = "Mon,"
        If Weekday.Text = "2" Then Weekday.Text = "Tue,"
        If Weekday.Text = "3" Then Weekday.Text = "Wed,"
        If Weekday.Text = "4" Then Weekday.Text = "Thu,"
        If Weekday.Text = "5" Then Weekday.Text = "Fri,"
        If Weekday.Text = "6" Then Weekday.Text = "Sat,"

        If Month.Text = "1" Then Month.Text = "Jan"
        If Month.Text = "2" Then Month.Text = "Feb"
        If Month.Text = "3" Then Month.Text = "Mar"
        If Month.Text = "4" Then Month.Text = "Apr"
        If Month.Text = "5" Then Month.Text = "May"
        If Month.Text = "6" Then Month.Text = "Jun"
        If Month.Text = "7" Then Month.Text = "Jul"
        If Month.Text = "8" Then Month.Text = "Aug"
        If Month.Text = "9" Then Month.Text = "Sep"
        If Month.Text = "10" Then Month.Text = "Oct"
        If Month.Text = "11" Then Month.Text = "Nov"
        If Month.Text = "12" Then Month.Text = "Dec"

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.ShowToolStripMenuItem.CheckState = CheckState.Unchecked
        Me.Close()
    End Sub

    Private Sub Form_closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Closing from the title bar also reaches here, which keeps the menu check in step with
        ' the window.
        Form1.ShowToolStripMenuItem.CheckState = CheckState.Unchecked
    End Sub

End Class
