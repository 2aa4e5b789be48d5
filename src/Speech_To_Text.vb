Imports System.Speech.Recognition

Public Class Speech_To_Text

    ''' <summary>
    ''' WithEvents lets reco_SpeechRecognized handle the engine's events. The engine lives as long
    ''' as the form.
    ''' </summary>
    Private WithEvents reco As New SpeechRecognitionEngine

    Private Sub Speech_To_Text_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' If either call fails, the message is shown and the engine is left without input or
            ' grammar. In that case Start will fail again later.
            reco.SetInputToDefaultAudioDevice()
            reco.LoadGrammar(New DictationGrammar)
        Catch ex As Exception
            MsgBox("Error: " + ex.Message)
        End Try
    End Sub

    Private Sub HuraButton3_Click(sender As Object, e As EventArgs) Handles HuraButton3.Click
        Try
            ' Multiple keeps listening after each phrase, until Stop.
            reco.RecognizeAsync(RecognizeMode.Multiple)
        Catch ex As Exception
            MsgBox("Error: " + ex.Message)
        End Try
    End Sub

    Private Sub HuraButton4_Click(sender As Object, e As EventArgs) Handles HuraButton4.Click
        reco.RecognizeAsyncStop()
    End Sub

    Private Sub reco_SpeechRecognized(sender As Object, e As SpeechRecognizedEventArgs) Handles reco.SpeechRecognized
        ' Each recognised phrase is appended on its own line, so the box collects everything said
        ' until it is edited.
        HuraTextBox1.Text += e.Result.Text + vbCrLf
    End Sub

    Private Sub HuraButton1_Click(sender As Object, e As EventArgs) Handles HuraButton1.Click
        Me.Close()
    End Sub

    Private Sub HuraButton2_Click(sender As Object, e As EventArgs) Handles HuraButton2.Click
        Me.WindowState = FormWindowState.Minimized
        Me.ShowInTaskbar = True
    End Sub
End Class
