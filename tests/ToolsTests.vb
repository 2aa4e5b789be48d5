Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

''' <summary>
''' Each test opens one tool window through the program's own default form instances and works it
''' from the test thread, feeding its inputs and reading back what it shows.
''' </summary>
Public Class ToolsTests

    ''' <summary>
    ''' Opens the tool's window (its default instance, as the main window does) and runs the
    ''' action on it on the UI thread.
    ''' </summary>
    Private Shared Sub Use(Of T As Form)(open As Func(Of Daily_Partner.My.MyProject.MyForms, T), action As Action(Of T))
        ' Run waits for the action to finish on the UI thread and rethrows any failed assertion. A
        ' modal box opened inside the action would block that wait, which is why the tests that
        ' raise a box use Post and Answer instead.
        Run(Sub()
                ' My.Forms keeps its default instances per thread, so reading them here on the UI
                ' thread yields the same window the program itself would open.
                Dim tool = open(Daily_Partner.My.MyProject.Forms)
                tool.Show()
                action(tool)
            End Sub)
    End Sub

    <Fact>
    Sub AgendaIsKeptBetweenOpenings()
        ' Removing the stored agenda gives the first opening an empty box regardless of earlier
        ' runs, which the next assertion relies on.
        File.Delete(Application.StartupPath + "/Agenda.txt")
        Dim agenda = "Call the bank" + vbCrLf + "Buy bread"
        Use(Function(f) f.Agenda, Sub(w)
                                      Assert.Equal("", w.HuraTextBox1.Text)
                                      w.HuraTextBox1.Text = agenda
                                      w.HuraButton3.PerformClick()
                                      w.HuraButton1.PerformClick()
                                  End Sub)
        ' The second opening must show the two typed lines again, so the text has to survive the
        ' clicks made in the first opening.
        Use(Function(f) f.Agenda, Sub(w)
                                      Assert.Equal(agenda, w.HuraTextBox1.Text)
                                      w.Close()
                                  End Sub)
    End Sub

    <Fact>
    Sub AppointmentsAreKeptPerDay()
        ' Three neighbouring days are used: two receive an entry and the third stays empty, to
        ' check that entries are looked up by the selected day.
        Dim first As New Date(2099, 3, 1), second As New Date(2099, 3, 2), empty As New Date(2099, 3, 3)
        Use(Function(f) f.Appointment_Calendar, Sub(w)
                                                    w.MonthCalendar1.SetDate(first)
                                                    w.HuraTextBox1.Text = "Dentist at 9"
                                                    w.HuraButton3.PerformClick()
                                                    w.MonthCalendar1.SetDate(second)
                                                    w.HuraTextBox1.Text = "Lunch with Alex"
                                                    w.HuraButton3.PerformClick()
                                                    ' Moving to a day with nothing stored must clear the
                                                    ' box, so text typed for the previous day does not
                                                    ' carry over.
                                                    w.MonthCalendar1.SetDate(empty)
                                                    Assert.Equal("", w.HuraTextBox1.Text)
                                                    w.MonthCalendar1.SetDate(first)
                                                    Assert.Equal("Dentist at 9", w.HuraTextBox1.Text)
                                                    w.MonthCalendar1.SetDate(second)
                                                    Assert.Equal("Lunch with Alex", w.HuraTextBox1.Text)
                                                    w.Close()
                                                End Sub)
    End Sub

    <Fact>
    Sub AlarmRingsOnceAtItsTimeAndNotAfterStop()
        ' This keeps the test inside one clock minute: at second 57, for example, the sleep moves
        ' the clock to about second 2 of the next minute before the alarm is set to Now.
        If Now.Second > 55 Then Thread.Sleep(5000)
        Use(Function(f) f.Alarm_Clock, Sub(w)
                                           w.DateTimePicker1.Value = Now
                                           ' The second click undoes the first, so an alarm set
                                           ' and then stopped must say nothing in the wait that
                                           ' follows.
                                           w.HuraButton3.PerformClick()
                                           w.HuraButton3.PerformClick()
                                       End Sub)
        ' Forget drops earlier speech, so the check below sees only what was spoken after the
        ' alarm was stopped.
        Forget()
        Thread.Sleep(1500)
        Assert.DoesNotContain("Wake up!", Heard(""))
        ' A single click sets the alarm for real; Answer waits for the box it raises when it rings
        ' and closes it with OK.
        Use(Function(f) f.Alarm_Clock, Sub(w) w.HuraButton3.PerformClick())
        Assert.StartsWith("Alarm: it is", Answer(DialogResult.OK))
        Thread.Sleep(1500)
        ' Exactly one match is required, so the alarm must not ring again within the 1.5 seconds
        ' that follow.
        Assert.Single(Text.RegularExpressions.Regex.Matches(Heard("Wake up!"), "Wake up!"))
        Use(Function(f) f.Alarm_Clock, Sub(w)
                                           ' After ringing, the button must be back at its first
                                           ' label and no message box may remain open.
                                           Assert.Equal("Set", w.HuraButton3.Text)
                                           Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) f.GetType().Name = "MessageBoxForm")
                                           w.Close()
                                       End Sub)
    End Sub

    <Fact>
    Sub EmailIsSentToEachRecipient()
        ' This local listener is where the test expects the Email window's message to arrive. It
        ' is started before the window sends, so the connection waits in the queue until Converse
        ' accepts it.
        Dim server As New TcpListener(IPAddress.Loopback, 8125)
        server.Start()
        ' Converse runs on a pool thread because accepting and reading block while the UI thread
        ' does the sending.
        Dim conversation As Task(Of String) = Task.Run(Function() Converse(server))
        Use(Function(f) f.Email, Sub(w)
                                     w.HuraTextBox1.Text = "sam@example.com"
                                     w.HuraTextBox2.Text = "secret"
                                     w.HuraTextBox3.Text = "ann@example.com, bob@example.com"
                                     w.HuraTextBox4.Text = "Lunch"
                                     w.HuraTextBox5.Text = "At noon?"
                                 End Sub)
        ' Post is needed because sending ends in a modal box, which Answer then closes from the
        ' test thread.
        Post(Sub() Daily_Partner.My.MyProject.Forms.Email.HuraButton3.PerformClick())
        Assert.Equal("Your message was sent!", Answer(DialogResult.OK))
        ' The transcript is complete once the client has quit; stopping the listener afterwards
        ' only frees the port.
        server.Stop()
        Dim received = conversation.Result
        ' One RCPT line per address shows that the comma-separated recipient box was split into
        ' separate recipients.
        Assert.Contains("RCPT TO:<ann@example.com>", received)
        Assert.Contains("RCPT TO:<bob@example.com>", received)
        Assert.Contains("Subject: Lunch", received)
        Assert.Contains("At noon?", received)

        ' With no recipients the send must fail, and the failure has to be reported in an error
        ' box.
        Post(Sub()
                 Daily_Partner.My.MyProject.Forms.Email.HuraTextBox3.Text = ""
                 Daily_Partner.My.MyProject.Forms.Email.HuraButton3.PerformClick()
             End Sub)
        Assert.StartsWith("Error: ", Answer(DialogResult.OK))
        ' No box is pending now, so the window can be closed synchronously.
        Run(Sub() Daily_Partner.My.MyProject.Forms.Email.Close())
    End Sub

    ''' <summary>
    ''' Plays an SMTP server's part for one message, and returns what the client sent.
    ''' </summary>
    Private Shared Function Converse(server As TcpListener) As String
        ' The Using block disposes the writer, reader, stream and client when the conversation
        ' ends.
        Using client = server.AcceptTcpClient(), stream = client.GetStream(), reader As New StreamReader(stream), writer As New StreamWriter(stream)
            Dim received As New Text.StringBuilder
            ' Without AutoFlush each reply would stay in the writer's buffer, and the client,
            ' waiting for it, would never send its next command.
            writer.AutoFlush = True
            ' An SMTP client sends nothing until the server's 220 greeting arrives.
            writer.Write("220 localhost" + vbCrLf)
            Do
                Dim line = reader.ReadLine()
                ' Nothing means the client closed the connection, which also ends the
                ' conversation.
                If line Is Nothing Then Exit Do
                received.AppendLine(line)
                ' After DATA the client sends the message itself, ending with a lone dot; every
                ' one of those lines goes into the transcript, headers and body alike.
                If line = "DATA" Then
                    writer.Write("354 Go ahead" + vbCrLf)
                    Do
                        line = reader.ReadLine()
                        received.AppendLine(line)
                    Loop Until line = "."
                    writer.Write("250 OK" + vbCrLf)
                ElseIf line = "QUIT" Then
                    ' QUIT is answered and ends the loop, so the whole transcript is returned.
                    writer.Write("221 Bye" + vbCrLf)
                    Exit Do
                Else
                    ' Every other command is accepted with a plain 250.
                    writer.Write("250 OK" + vbCrLf)
                End If
            Loop
            Return received.ToString()
        End Using
    End Function

    <Fact>
    Sub MapsSearchesForThePlace()
        ' Post keeps the test thread free to answer the error box the search raises.
        Post(Sub()
                 Dim w = Daily_Partner.My.MyProject.Forms.Maps
                 w.Show()
                 w.HuraTextBox1.Text = "Eiffel Tower"
                 w.HuraButton3.PerformClick()
             End Sub)
        ' Mono can't open an address here, so the search the button starts fails with an error.
        Assert.StartsWith("Error: ", Answer(DialogResult.OK))
        Run(Sub() Daily_Partner.My.MyProject.Forms.Maps.Close())
    End Sub

    <Fact>
    Sub MusicLibraryListsAndPlaysTheWavFilesOfAChosenFolder()
        ' A GUID in the folder name keeps each run's files apart.
        Dim folder = Path.Combine(Path.GetTempPath(), "dp-music-" + Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each name In {"one.wav", "two.wav"}
            ' Each file is a minimal PCM WAV: mono, 8000 Hz, 16-bit, so the byte rate is 8000 × 2
            ' = 16000 and the block align is 2. The 1600 zero bytes are 800 silent samples, or 0.1
            ' s, and the RIFF size is 36 + 1600, covering the WAVE tag, the 24-byte fmt chunk and
            ' the 8-byte data header plus its data.
            Using wav As New BinaryWriter(File.Create(Path.Combine(folder, name)))
                wav.Write(Text.Encoding.ASCII.GetBytes("RIFF"))
                wav.Write(36 + 1600)
                wav.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
                wav.Write(16) : wav.Write(1S) : wav.Write(1S) : wav.Write(8000) : wav.Write(16000) : wav.Write(2S) : wav.Write(16S)
                wav.Write(Text.Encoding.ASCII.GetBytes("data"))
                wav.Write(1600)
                wav.Write(New Byte(1599) {})
            End Using
        Next
        ' A file that is not a WAV is added so that the count of two shows the listing filters by
        ' extension.
        File.WriteAllText(Path.Combine(folder, "notes.txt"), "not music")
        Post(Sub()
                 Dim w = Daily_Partner.My.MyProject.Forms.Music_Library
                 w.Show()
                 ' Presetting the path means accepting the folder dialog chooses this folder.
                 w.FolderBrowserDialog1.SelectedPath = folder
                 w.HuraButton3.PerformClick()
             End Sub)
        ' The folder dialog is modal; setting its result to OK closes it as if the user had
        ' accepted it.
        Run(Sub() Dialog("DialogForm").DialogResult = DialogResult.OK)
        ' The posted click finishes only after the dialog closes, so the test polls until both
        ' files are listed.
        WaitFor(Function() Daily_Partner.My.MyProject.Forms.Music_Library.ListBox1.Items.Count = 2, "two files listed")
        Use(Function(f) f.Music_Library, Sub(w)
                                             ' The names are sorted first because the test does
                                             ' not rely on the order of the listing.
                                             Assert.Equal({"one.wav", "two.wav"}, w.ListBox1.Items.Cast(Of String).OrderBy(Function(n) n))
                                             For i = 0 To 1
                                                 w.ListBox1.SelectedIndex = i
                                                 w.HuraButton4.PerformClick()
                                             Next
                                             w.HuraButton5.PerformClick()
                                             ' None of the play clicks, nor the button after them,
                                             ' may leave a message box open.
                                             Assert.False(Application.OpenForms.Cast(Of Form).Any(Function(f) f.GetType().Name = "MessageBoxForm"))
                                             w.Close()
                                         End Sub)
    End Sub

    <Fact>
    Sub UpdateManagerComparesTheServedVersionWithItsOwn()
        Using server As New HttpListener
            server.Prefixes.Add("http://127.0.0.1:8126/")
            server.Start()
            ' The first round serves a newer version than the program's own, the second the same
            ' one. Each body holds a version line followed by a download address line.
            For Each served In {"1.0.0.6", "1.0.0.5"}
                ' Each round's responder answers exactly one request, so the check made by each
                ' click is served by that round's version.
                Dim answer = Task.Run(Sub()
                                          Dim context = server.GetContext()
                                          Dim body = Text.Encoding.ASCII.GetBytes(served + vbLf + "http://127.0.0.1:8126/DailyPartner.zip" + vbLf)
                                          context.Response.OutputStream.Write(body, 0, body.Length)
                                          context.Response.Close()
                                      End Sub)
                Use(Function(f) f.Update_Manager, Sub(w)
                                                      Assert.Equal("Current version: 1.0.0.5", w.Label1.Text)
                                                      w.HuraButton3.PerformClick()
                                                  End Sub)
                ' Waiting here makes sure the request has been answered before the next round
                ' starts or the listener is disposed.
                answer.Wait()
            Next
        End Using
        ' The default instance keeps the result of the last round, where the served version equals
        ' the program's own, so it must report the latest version and disable the other button.
        Use(Function(f) f.Update_Manager, Sub(w)
                                              Assert.Contains("latest", w.Label2.Text)
                                              Assert.False(w.HuraButton4.Enabled)
                                              w.Close()
                                          End Sub)
    End Sub

    <Fact>
    Sub SpeechToTextWritesWhatItHearsUntilStopped()
        ' Reading Greeting makes sure the login, and with it the voice loop, has happened before
        ' any speech is fed.
        Dim voice = Greeting
        Use(Function(f) f.Speech_To_Text, Sub(w) w.HuraButton3.PerformClick())
        Say("Buy some milk.")
        Say("Call me back")
        ' Each heard sentence is expected on a line of its own, ending with CRLF.
        WaitFor(Function() Daily_Partner.My.MyProject.Forms.Speech_To_Text.HuraTextBox1.Text = "Buy some milk." + vbCrLf + "Call me back" + vbCrLf, "two sentences")
        Use(Function(f) f.Speech_To_Text, Sub(w) w.HuraButton4.PerformClick())
        Say("Not this one")
        Say("Thank you")
        ' Microphone lines are taken in order, so once the reply to the last line is heard, the
        ' line before it has been consumed as well and the text box can be checked.
        Heard("No Problem")
        Use(Function(f) f.Speech_To_Text, Sub(w)
                                              Assert.DoesNotContain("Not this one", w.HuraTextBox1.Text)
                                              w.Close()
                                          End Sub)
    End Sub

    <Fact>
    Sub SettingsRenamesTheUser()
        Dim voice = Greeting
        ' Forget clears earlier speech so that Heard below waits only for the greeting given under
        ' the new name.
        Forget()
        Main(Function(w)
                 w.HuraButton2.PerformClick()
                 Return 0
             End Function)
        Use(Function(f) f.Settings, Sub(w)
                                        ' The settings window must start with the current user's
                                        ' name.
                                        Assert.Equal("Sam", w.HuraTextBox1.Text)
                                        w.HuraTextBox1.Text = "Alex"
                                        w.HuraButton3.PerformClick()
                                    End Sub)
        Say("Hello")
        Heard("Hey Alex")
        ' The original name is put back so later tests, which expect the greeting by that name,
        ' still pass.
        Main(Function(w)
                 w.TextBox1.Text = "Sam"
                 Return 0
             End Function)
    End Sub

    <Fact>
    Sub SecurityCamDialsOnTheChosenPort()
        Run(Sub()
                ' A fresh instance is used and disposed at once; the port name is only assigned,
                ' so COM7 does not need to exist.
                Using w As New Daily_Partner.SecurityCam
                    w.HuraComboBox2.Items.Add("COM7")
                    w.HuraComboBox2.SelectedItem = "COM7"
                    Assert.Equal("COM7", w.SerialPort1.PortName)
                End Using
            End Sub)
    End Sub

End Class
