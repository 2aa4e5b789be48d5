Imports System.Configuration
Imports System.Net
Imports System.Net.Mail

''' <summary>
''' Sends one plain-text mail from the form's fields. The server settings come from App.config, and
''' the sign-in is taken from the sender box.
''' </summary>
Public Class Email

    ''' <summary>
    ''' Sends through the SMTP server named in App.config. To may hold several addresses,
    ''' separated by commas.
    ''' </summary>
    Private Sub HuraButton3_Click(sender As Object, e As EventArgs) Handles HuraButton3.Click
        Try
            Dim mail As New MailMessage
            ' The same box is the From address and the credential user name, so the sender signs
            ' in as that address. A malformed address throws here, before any connection is made.
            mail.From = New MailAddress(HuraTextBox1.Text)
            mail.To.Add(HuraTextBox3.Text)
            mail.Subject = HuraTextBox4.Text
            mail.Body = HuraTextBox5.Text
            Dim smtp As New SmtpClient(ConfigurationManager.AppSettings("SmtpHost"), CInt(ConfigurationManager.AppSettings("SmtpPort")))
            smtp.EnableSsl = CBool(ConfigurationManager.AppSettings("SmtpSsl"))
            smtp.Credentials = New NetworkCredential(HuraTextBox1.Text, HuraTextBox2.Text)
            ' Send blocks the window until the server answers or the client's timeout passes.
            smtp.Send(mail)
            MsgBox("Your message was sent!", MsgBoxStyle.Information)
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
