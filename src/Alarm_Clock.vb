Imports System.Speech.Synthesis

Public Class Alarm_Clock

    Private Sub HuraButton3_Click(sender As Object, e As EventArgs) Handles HuraButton3.Click
        If Timer1.Enabled Then
            Timer1.Stop()
            HuraButton3.Text = "Set"
        Else
            Timer1.Start()
            HuraButton3.Text = "Stop"
        End If
    End Sub

    ''' <summary>
    ''' Rings once, in the first tick of the set minute; the timer is stopped before the message
    ''' box waits for the user.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Now.ToString("HH:mm") = DateTimePicker1.Value.ToString("HH:mm") Then
            Timer1.Stop()
            HuraButton3.Text = "Set"
            Dim sp As New SpeechSynthesizer
            sp.SpeakAsync("Wake up! It is " + Now.ToShortTimeString)
            MsgBox("Alarm: it is " + Now.ToShortTimeString, MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub HuraButton1_Click(sender As Object, e As EventArgs) Handles HuraButton1.Click
        Me.Close()
    End Sub

    Private Sub HuraButton2_Click(sender As Object, e As EventArgs) Handles HuraButton2.Click
        Me.WindowState = FormWindowState.Minimized
        Me.ShowInTaskbar = True
    End Sub
End Class
