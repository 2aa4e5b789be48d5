Public Class Appointment_Calendar

    ''' <summary>
    ''' Each day's appointments are kept as one setting named after the day.
    ''' </summary>
    Private Function DayKey() As String
        Return MonthCalendar1.SelectionStart.ToString("yyyy-MM-dd")
    End Function

    ''' <summary>
    ''' Shows what was saved for the chosen day, today's when the window opens.
    ''' </summary>
    Private Sub MonthCalendar1_DateChanged(sender As Object, e As EventArgs) Handles MyBase.Load, MonthCalendar1.DateChanged
        HuraTextBox1.Text = GetSetting("DailyPartner", "Appointments", DayKey(), "")
    End Sub

    Private Sub HuraButton3_Click(sender As Object, e As EventArgs) Handles HuraButton3.Click
        SaveSetting("DailyPartner", "Appointments", DayKey(), HuraTextBox1.Text)
    End Sub

    Private Sub HuraButton1_Click(sender As Object, e As EventArgs) Handles HuraButton1.Click
        Me.Close()
    End Sub

    Private Sub HuraButton2_Click(sender As Object, e As EventArgs) Handles HuraButton2.Click
        Me.WindowState = FormWindowState.Minimized
        Me.ShowInTaskbar = True
    End Sub
End Class
