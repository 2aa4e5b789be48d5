''' <summary>
''' Looks up the typed place on Google Maps in the default browser.
''' </summary>
Public Class Maps

    Private Sub HuraButton3_Click(sender As Object, e As EventArgs) Handles HuraButton3.Click
        Try
            ' EscapeDataString keeps the whole text inside the search path. For example, "Main
            ' St/5" becomes Main%20St%2F5, so the slash does not start a new path segment.
            Process.Start("https://www.google.com/maps/search/" + Uri.EscapeDataString(HuraTextBox1.Text))
        Catch ex As Exception
            MsgBox("Error: " + ex.Message)
        End Try
    End Sub

    Private Sub HuraButton1_Click(sender As Object, e As EventArgs) Handles HuraButton1.Click
        Me.Close()
    End Sub

    Private Sub HuraButton2_Click(sender As Object, e As EventArgs) Handles HuraButton2.Click
        Me.WindowState = FormWindowState.Minimized
        Me.ShowInTaskbar = True
    End Sub
End Class
