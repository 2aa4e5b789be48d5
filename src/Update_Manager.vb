Imports System.Configuration
Imports System.Net

Public Class Update_Manager

    ''' <summary>
    ''' Set by each check and read by the download button; it stays Nothing until a check has read a
    ''' second line.
    ''' </summary>
    Private downloadAddress As String

    ''' <summary>
    ''' The program's own version, 1.0.0.5.
    ''' </summary>
    Private ReadOnly CurrentVersion As Version = GetType(Update_Manager).Assembly.GetName().Version

    Private Sub Update_Manager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = "Current version: " + CurrentVersion.ToString()
    End Sub

    ''' <summary>
    ''' The file at UpdateUrl holds the latest version on its first line and its download address on
    ''' the second.
    ''' </summary>
    Private Sub HuraButton3_Click(sender As Object, e As EventArgs) Handles HuraButton3.Click
        Try
            ' Splitting on both CR and LF with empty entries removed handles CRLF and LF files
            ' alike and skips blank lines. For example, "1.0.1", an empty line, then the address
            ' still gives two entries.
            Dim lines() As String = New WebClient().DownloadString(ConfigurationManager.AppSettings("UpdateUrl")).Split(New Char() {vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim latest = lines(0).Trim()
            ' A file with fewer than two non-empty lines throws IndexOutOfRangeException here, and
            ' the catch below reports it.
            downloadAddress = lines(1).Trim()
            If New Version(latest) > CurrentVersion Then
                Label2.Text = "A newer version (" + latest + ") is available!"
                HuraButton4.Enabled = True
            Else
                Label2.Text = "You have the latest version."
                HuraButton4.Enabled = False
            End If
        Catch ex As Exception
            MsgBox("Error: " + ex.Message)
        End Try
    End Sub

    Private Sub HuraButton4_Click(sender As Object, e As EventArgs) Handles HuraButton4.Click
        Try
            ' If no check has set the address, this call throws and the message box reports it.
            Process.Start(downloadAddress)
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
