Imports System.IO

''' <summary>
''' Keeps one free-text note in Agenda.txt: the window shows the file's text when it opens, and the
''' save button writes the box back to it.
''' </summary>
Public Class Agenda

    ''' <summary>
    ''' The agenda is kept beside the program, as the main window keeps its Logs folder.
    ''' </summary>
    Private ReadOnly AgendaFile As String = Application.StartupPath + "\Agenda.txt"

    Private Sub Agenda_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' A missing file is not an error: the box keeps the text the designer gave it until
            ' something is saved.
            If File.Exists(AgendaFile) Then
                HuraTextBox1.Text = File.ReadAllText(AgendaFile)
            End If
        Catch ex As Exception
            MsgBox("Error: " + ex.Message)
        End Try
    End Sub

    Private Sub HuraButton3_Click(sender As Object, e As EventArgs) Handles HuraButton3.Click
        Try
            ' Replaces the whole file with the box's text, creating it on first save.
            File.WriteAllText(AgendaFile, HuraTextBox1.Text)
        Catch ex As Exception
            MsgBox("Error: " + ex.Message)
        End Try
    End Sub

    Private Sub HuraButton1_Click(sender As Object, e As EventArgs) Handles HuraButton1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Turning on the taskbar button gives the minimised window a way to be restored.
    ''' </summary>
    Private Sub HuraButton2_Click(sender As Object, e As EventArgs) Handles HuraButton2.Click
        Me.WindowState = FormWindowState.Minimized
        Me.ShowInTaskbar = True
    End Sub
End Class
