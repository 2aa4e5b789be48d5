''' <summary>
''' Leads from the login window to the main DailyPartner window.
''' </summary>
Public Class Login

    Private Sub HuraButton3_Click(sender As Object, e As EventArgs) Handles HuraButton3.Click
        ' DailyPartner reads the name from TextBox1 when it loads.
        DailyPartner.Show()
        ' The form is hidden rather than closed, so it and its text box stay in place for
        ' DailyPartner to read.
        Me.Hide()
    End Sub

    Private Sub HuraButton1_Click(sender As Object, e As EventArgs) Handles HuraButton1.Click
        Me.Close()
    End Sub

    Private Sub HuraButton2_Click(sender As Object, e As EventArgs) Handles HuraButton2.Click
        Me.WindowState = FormWindowState.Minimized
        Me.ShowInTaskbar = True
    End Sub
End Class
