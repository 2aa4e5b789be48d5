Imports System.IO

Public Class Music_Library

    ''' <summary>
    ''' The folder whose files the list shows. Play builds the full path by joining this folder with
    ''' the selected name.
    ''' </summary>
    Private folder As String

    Private Sub Music_Library_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The list starts with the user's Music folder.
        ListFiles(Environment.GetFolderPath(Environment.SpecialFolder.MyMusic))
    End Sub

    Private Sub ListFiles(path As String)
        folder = path
        ListBox1.Items.Clear()
        ' A folder that doesn't exist leaves the list empty instead of throwing. The folder is
        ' still recorded above.
        If Directory.Exists(path) Then
            ' Only .wav files are listed, since My.Computer.Audio.Play plays only WAV sound.
            ' Subfolders are not searched.
            For Each wav In Directory.GetFiles(path, "*.wav")
                ListBox1.Items.Add(IO.Path.GetFileName(wav))
            Next
        End If
    End Sub

    Private Sub HuraButton3_Click(sender As Object, e As EventArgs) Handles HuraButton3.Click
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ListFiles(FolderBrowserDialog1.SelectedPath)
        End If
    End Sub

    Private Sub HuraButton4_Click(sender As Object, e As EventArgs) Handles HuraButton4.Click
        If ListBox1.SelectedItem IsNot Nothing Then
            Try
                ' Play runs in the background by default, and a new Play replaces any sound
                ' already playing.
                My.Computer.Audio.Play(IO.Path.Combine(folder, ListBox1.SelectedItem))
            Catch ex As Exception
                MsgBox("Error: " + ex.Message)
            End Try
        End If
    End Sub

    Private Sub HuraButton5_Click(sender As Object, e As EventArgs) Handles HuraButton5.Click
        ' Stops whatever My.Computer.Audio.Play started. It does nothing if no sound is playing.
        My.Computer.Audio.Stop()
    End Sub

    Private Sub HuraButton1_Click(sender As Object, e As EventArgs) Handles HuraButton1.Click
        Me.Close()
    End Sub

    Private Sub HuraButton2_Click(sender As Object, e As EventArgs) Handles HuraButton2.Click
        Me.WindowState = FormWindowState.Minimized
        Me.ShowInTaskbar = True
    End Sub
End Class
