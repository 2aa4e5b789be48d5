' Main window of a voice-command assistant. On load it builds a one-rule speech grammar from a
' fixed list of phrases, starts recognition from the default microphone, writes a startup log and
' greets the user by a name taken from the Login form. Each recognized phrase reaches
' reco_SpeechRecognized. There, an exact-match Select Case speaks a short reply and then acts: it
' opens a web page or program, shows another form, runs a system command, or opens or closes the
' CD tray. reco_RecognizeCompleted restarts recognition after every result, so listening never
' stops. The remaining handlers duplicate some of these actions through buttons, a tray icon and
' its menu.
Imports System.Speech.Synthesis
Imports System.Speech.Recognition
Imports System.Speech
Imports System.IO

Public Class DailyPartner

    ''' <summary>
    ''' Win32 MCI entry point, bound to the ANSI variant. It takes a command string and returns an
    ''' error code as Integer, which the CD drive cases ignore.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (
    ByVal Command As String, ByVal ReturnString As String,
    ByVal ReturnLength As Integer, ByVal hWnd As IntPtr
) As Integer

    ''' <summary>
    ''' Created at field initialization, so it exists before Load runs. WithEvents lets the Handles
    ''' clauses below attach the recognition and completion events.
    ''' </summary>
    Private WithEvents reco As New SpeechRecognitionEngine

    Private Sub DailyPartner_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' This throws when no audio input device is available. Any exception skips the rest of
            ' this Try: the grammar is not loaded and recognition does not start, but Load still
            ' continues with the name, log and greeting below.
            reco.SetInputToDefaultAudioDevice()
            Dim grammarDoc As New SrgsGrammar.SrgsDocument
            Dim srg As New SrgsGrammar.SrgsRule("dictionary")
            ' A OneOf lets the rule match exactly one of these phrases. Each phrase here needs a
            ' Case with identical text in reco_SpeechRecognized, because a recognized phrase with
            ' no matching Case does nothing.
            Dim sro As New SrgsGrammar.SrgsOneOf("Hello", "Hey", "Hi", "Hide", "Show", "News", "Weather", "Open Gmail", "Open Yahoo", _
                                                         "What time is it?", "What day is today?", "Open Internet Explorer", "Open Google", _
                                                         "Open Alarm Clock", "Update", "Open Calculator", "Open Appointment Calendar", _
                                                         "Open Music Library", "Open Firefox", "Open Opera", "Open Agenda", "Close", "Email", "Shut Down", _
                                                         "Restart", "Log Off", "Open CD Drive", "Close CD Drive", "Open Security Camera", "Thank You", _
                                                         "Clean my Computer", "Open Youtube", "Open Maps", "Minimize to System Tray", "Open Speech to Text")
            srg.Add(sro)
            grammarDoc.Rules.Add(srg)
            ' The Grammar constructor needs a root rule, and the root must be one of the rules
            ' added to grammarDoc.
            grammarDoc.Root = srg

            ' The grammar is loaded before recognition starts, so the engine only listens for the
            ' listed phrases.
            reco.LoadGrammar(New Grammar(grammarDoc))
            ' RecognizeAsync with no argument recognizes a single phrase and then raises
            ' RecognizeCompleted, which is why the completion handler calls it again.
            reco.RecognizeAsync()

        Catch ex As Exception
            ' The message points to the microphone because the most likely failure above is the
            ' missing audio input device.
            MsgBox("Error:  " + ex.Message + " [ Check if you have a microphone plugged in! ] [ The program won't work without one. ] ", MsgBoxStyle.Critical)
        End Try

        ' This reads the name from the Login form's TextBox1. The greetings speak it after their
        ' words, so "Hello" and "Sam" are spoken as "Hello Sam".
        TextBox1.Text = Login.TextBox1.Text

        Try
            ' The folder sits next to the executable. The Exists check makes a second launch skip
            ' creation, and any failure, for example no write access, only shows a message.
            If Not Directory.Exists(Application.StartupPath + "\Logs") Then
                Directory.CreateDirectory(Application.StartupPath + "\Logs")
            End If
        Catch ex As Exception
            MsgBox("Error: " + ex.Message)
        End Try

        Try

            ' AppendText creates OnLoad.log on the first run and appends on later runs, so the
            ' file grows by these lines on every launch.
            Dim log As StreamWriter = File.AppendText(Application.StartupPath + "\Logs\OnLoad.log")
            ' These entries are fixed text written one after another with the current time. They
            ' are written whether or not the recognizer setup above succeeded.
            log.WriteLine(Now + " Loading UI [ User Interface ]...")
            log.WriteLine(Now + " UI [ User Interface ] Loaded Successfuly!")
            log.WriteLine(Now + " Loading Dictionary...")
            log.WriteLine(Now + " Dictionary Loaded Successfuly!")
            log.WriteLine(Now + " Loading Grammar...")
            log.WriteLine(Now + " Grammar Loaded Successfuly!")
            log.WriteLine(Now + " Loading Built-in tools...")
            log.WriteLine(Now + " Built-in Tools Loaded Successfuly!")
            log.WriteLine(Now + " Starting Speech Recogntion...")
            log.WriteLine(Now + " Speech Recognition started Successfuly!")
            log.WriteLine(Now + " Daily Partner " + Me.ProductVersion + " Loaded Successfuly!")

            ' Closing the writer flushes the lines to disk and releases the file for the next
            ' launch.
            log.Close()

        Catch ex As Exception
            MsgBox("Error: " + ex.Message)
        End Try

        ' SpeakAsync returns at once. Throughout this form, a new synthesizer is created for each
        ' reply, and code after the call runs while the reply is being spoken.
        Dim sp As New SpeechSynthesizer
        sp.SpeakAsync("Hello " + TextBox1.Text)

    End Sub

    ''' <summary>
    ''' Runs after each single-phrase recognition ends. Calling RecognizeAsync again keeps the
    ''' assistant listening; without it, only the first command after load would be heard.
    ''' </summary>
    Private Sub reco_RecognizeCompleted(ByVal sender As Object, ByVal e As System.Speech.Recognition.RecognizeCompletedEventArgs) Handles reco.RecognizeCompleted
        Try
            reco.RecognizeAsync()
        Catch ex As Exception
            MsgBox("Error: " + ex.Message)
        End Try
    End Sub

    Private Sub reco_SpeechRecognized(ByVal sender As Object, ByVal e As System.Speech.Recognition.RecognitionEventArgs) Handles reco.SpeechRecognized
        ' The recognized text is compared case by case with the grammar phrases, so a phrase must
        ' be spelled and punctuated the same in both places.
        Dim s As String = e.Result.Text
        Select Case s

            ' The greetings add the name copied into TextBox1 at load. If the Login box was empty,
            ' only the greeting word is spoken.
            Case "Hello"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Hey " + TextBox1.Text)

            Case "Hey"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Hello " + TextBox1.Text)

            Case "Hi"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Hi there! " + TextBox1.Text)

            ' Hide minimizes and Show restores the window. Neither changes Visible, so after
            ' Minimize to System Tray has hidden the form, Show does not bring it back.
            Case "Hide"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Ok")
                Me.WindowState = FormWindowState.Minimized

            Case "Show"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Okey")
                Me.WindowState = FormWindowState.Normal

            ' Passing a URL to Process.Start hands it to the shell, which opens it in the default
            ' browser.
            Case "News"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Alright")
                System.Diagnostics.Process.Start("http://www.bbc.com/news")

            Case "Weather"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Give me a second")
                System.Diagnostics.Process.Start("http://www.accuweather.com/en/world/satellite")

            Case "Open Gmail"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Opening Gmail")
                Process.Start("https://www.google.com/intl/en/mail/help/about.html")

            Case "Open Yahoo"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Opening Yahoo mail")
                Process.Start("https://www.yahoo.com/")

            Case "Open Youtube"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Opening Youtube")
                Process.Start("https://www.youtube.com/")

            ' Short time and long date are formatted with the current culture. For 14:05 on a US
            ' setup, the reply would be "The time is 2:05 PM".
            Case "What time is it?"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("The time is " + DateTime.Now.ToShortTimeString)

            Case "What day is today?"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Today is " + DateTime.Now.ToLongDateString)

            ' Exit is requested right after the reply starts, so the application may close before
            ' "Goodbye" finishes.
            Case "Close"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Goodbye")
                Application.Exit()

            ' The program is started from a fixed 32-bit install path. If the file is absent,
            ' Process.Start throws, and the catch reports it by dialog and by voice after the
            ' "coming up" reply has already started.
            Case "Open Internet Explorer"
                Try
                    Dim sp As New SpeechSynthesizer
                    sp.SpeakAsync("Internet Explorer coming up!")
                    Process.Start("C:\Program Files (x86)\Internet Explorer\iexplore.exe")
                Catch ex As Exception
                    MsgBox("Error: " + ex.Message)
                    Dim sp As New SpeechSynthesizer
                    sp.SpeakAsync("We couldn't detect Internet Explorer on this computer")
                End Try

            Case "Open Google"
                Try
                    Dim sp As New SpeechSynthesizer
                    sp.SpeakAsync("Google Chrome coming up!")
                    Process.Start("C:\Program Files (x86)\Google\Chrome\Application\chrome.exe")
                Catch ex As Exception
                    MsgBox("Error: " + ex.Message)
                    Dim sp As New SpeechSynthesizer
                    sp.SpeakAsync("We couldn't detect Google Chrome on this computer")
                End Try

            ' These forms are shown through their default instances, so repeating the command
            ' brings back the same window while it is still open.
            Case "Open Agenda"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Opening your Agenda")
                Agenda.Show()

            Case "Update"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Opening the Update Manager")
                Update_Manager.Show()


            Case "Open Alarm Clock"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Opening Alarm Clock")
                Alarm_Clock.Show()

            Case "Open Calculator"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("One second")
                Calculator.Show()


            Case "Open Appointment Calendar"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Give me one second")
                Appointment_Calendar.Show()

            Case "Open Music Library"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Yeah I need some music too!")
                Music_Library.Show()

            ' Here the program is named without a path and is found by the shell's own lookup. A
            ' failed lookup throws and is reported the same way as the fixed-path cases.
            Case "Open Firefox"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Firefox coming up!")
                Try
                    Process.Start("firefox")
                Catch ex As Exception
                    MsgBox("Error: " + ex.Message)
                    Dim sp2 As New SpeechSynthesizer
                    sp2.SpeakAsync("We couldn't detect Mozilla Firefox on this computer")
                End Try

            Case "Open Opera"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Opera coming up!")
                Try
                    Process.Start("opera")
                Catch ex As Exception
                    MsgBox("Error: " + ex.Message)
                    Dim sp2 As New SpeechSynthesizer
                    sp2.SpeakAsync("We couldn't detect Opera on this computer")
                End Try

            Case "Email"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("I will open the email form for you")
                Email.Show()

            Case "Shut Down"
                Try
                    Dim sp As New SpeechSynthesizer
                    sp.SpeakAsync("Are you sure you want to Shut Down your Computer?")
                    ' MessageBox returns a DialogResult stored as Integer. Its values match the VB
                    ' constants: Cancel is 2, Yes is 6 and No is 7, so each button reaches exactly
                    ' one branch.
                    Dim sd As Integer = MessageBox.Show("Are you sure you want to Shut Down your Computer?", "Computer Shut Down", MessageBoxButtons.YesNoCancel)
                    If sd = vbCancel Then
                        Dim sp2 As New SpeechSynthesizer
                        sp2.SpeakAsync("Shut Down aborted")
                    ElseIf sd = vbNo Then
                        Dim sp2 As New SpeechSynthesizer
                        sp2.SpeakAsync("Shut Down aborted")
                    ElseIf sd = vbYes Then
                        ' Shell starts shutdown.exe without waiting for it. The -s switch
                        ' schedules a power-off after the tool's default delay, which is why the
                        ' reply asks the user to save their work.
                        Shell("shutdown -s")
                        Dim sp2 As New SpeechSynthesizer
                        sp2.SpeakAsync("The Computer will shut down in less than a minute. Please save your work!")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            Case "Restart"
                Try
                    Dim sp As New SpeechSynthesizer
                    sp.SpeakAsync("Are you sure you want to Restart your Computer?")
                    Dim sd As Integer = MessageBox.Show("Are you sure you want to Restart your Computer?", "Computer Restart", MessageBoxButtons.YesNoCancel)
                    If sd = vbCancel Then
                        Dim sp2 As New SpeechSynthesizer
                        sp2.SpeakAsync("Restart aborted")
                    ElseIf sd = vbNo Then
                        Dim sp2 As New SpeechSynthesizer
                        sp2.SpeakAsync("Restart aborted")
                    ElseIf sd = vbYes Then
                        ' Same flow as Shut Down; -r restarts the machine after the delay.
                        Shell("shutdown -r")
                        Dim sp2 As New SpeechSynthesizer
                        sp2.SpeakAsync("The Computer will restart in less than a minute. Please save your work!")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try


            Case "Log Off"
                Try
                    Dim sp As New SpeechSynthesizer
                    sp.SpeakAsync("Are you sure you want to Log Off from your Computer?")
                    Dim sd As Integer = MessageBox.Show("Are you sure you want to Log Off from your Computer?", "Computer Log Off", MessageBoxButtons.YesNoCancel)
                    If sd = vbCancel Then
                        Dim sp2 As New SpeechSynthesizer
                        sp2.SpeakAsync("Log Off aborted")
                    ElseIf sd = vbNo Then
                        Dim sp2 As New SpeechSynthesizer
                        sp2.SpeakAsync("Log Off aborted")
                    ElseIf sd = vbYes Then
                        ' The -l switch logs the current user off without the delay that -s and -r
                        ' use.
                        Shell("shutdown -l")
                        Dim sp2 As New SpeechSynthesizer
                        sp2.SpeakAsync("Logging off")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            Case "Open CD Drive"
                Try
                    ' The "cdaudio" device is the default CD drive. Passing a return length of 0
                    ' means no reply text is wanted, so the return string is never read.
                    mciSendString("set cdaudio door open", 0, 0, 0)
                Catch ex As Exception
                    MsgBox("Error: " + ex.Message)
                End Try


            Case "Close CD Drive"
                Try
                    ' Same MCI call as Open CD Drive, with the door set to closed. This case and
                    ' Open CD Drive give no spoken reply.
                    mciSendString("set cdaudio door closed", 0, 0, 0)
                Catch ex As Exception
                    MsgBox("Error: " + ex.Message)
                End Try

            Case "Open Security Camera"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("I will load the security camera for you please wait!")
                SecurityCam.Show()

            Case "Thank You"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("No Problem")

            ' Cleanup has two steps. First it deletes the files directly inside the temp folder;
            ' GetFiles does not descend into subfolders, so those are left. Then it flushes the
            ' DNS cache.
            Case "Clean my Computer"

                Dim sPath As String
                For Each sPath In Directory.GetFiles(GetTempDirectory)
                    Try
                        ' A file that is in use or protected throws here. The error is shown and
                        ' the loop moves on, so one locked file does not stop the rest from being
                        ' deleted.
                        File.Delete(sPath)
                    Catch Exp As Exception
                        MsgBox("Error" + Exp.Message)
                    End Try
                Next

                Try
                    ' Shell starts ipconfig without waiting, so the closing reply can be spoken
                    ' before the flush has run.
                    Shell("ipconfig /flushdns")
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("PC Cleanup Finished! Almost all Temporary Files were deleted and DNS was flushed!")

            Case "Open Maps"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Loading Maps.")
                Maps.Show()

            ' The form is hidden to the tray only when it is already minimized. In any other
            ' window state, this command just speaks its reply.
            Case "Minimize to System Tray"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Just let me know if you need anything.")
                Try
                    If Me.WindowState = FormWindowState.Minimized Then
                        ' Hiding the form removes it from the taskbar. The NotifyIcon is made
                        ' visible so that its double-click and Open menu can restore the window.
                        Me.Visible = False
                        Me.NotifyIcon1.Visible = True
                        Me.NotifyIcon1.ShowBalloonTip(1, "Daily Partner", "I am still here. Let me know if you need anything!", ToolTipIcon.Info)
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try


            Case "Open Speech to Text"
                Dim sp As New SpeechSynthesizer
                sp.SpeakAsync("Opening Speech to Text tool.")
                Speech_To_Text.Show()

        End Select
    End Sub


    ''' <summary>
    ''' Reads the TEMP environment variable as is. The result is Nothing if the variable is not set.
    ''' </summary>
    Public Function GetTempDirectory() As String
        Return System.Environment.GetEnvironmentVariable("TEMP")
    End Function


    ''' <summary>
    ''' HuraButton1 shows the combo box together with LinkLabel1. Clicking the link hides both
    ''' again.
    ''' </summary>
    Private Sub HuraButton1_Click(sender As Object, e As EventArgs) Handles HuraButton1.Click
        HuraComboBox1.Visible = True
        LinkLabel1.Visible = True
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        HuraComboBox1.Visible = False
        LinkLabel1.Visible = False
    End Sub

    Private Sub HuraButton2_Click(sender As Object, e As EventArgs) Handles HuraButton2.Click
        Settings.Show()
    End Sub

    ''' <summary>
    ''' TimeOfDay and Today are VB date properties converted to text with the current culture. Today
    ''' carries a midnight time, so the date label shows whatever time part the culture formatting
    ''' adds.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Label1.Text = "Time: " + TimeOfDay
        Label2.Text = "Date: " + Today
    End Sub

    ''' <summary>
    ''' This undoes Minimize to System Tray: the form is made visible and restored, and the tray
    ''' icon is hidden again. OpenToolStripMenuItem_Click below does the same.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Try
            Me.Visible = True
            Me.WindowState = FormWindowState.Normal
            Me.NotifyIcon1.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Try
            Me.Visible = True
            Me.WindowState = FormWindowState.Normal
            Me.NotifyIcon1.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The tray menu entries open the same forms as the voice commands, but they give no spoken
    ''' reply.
    ''' </summary>
    Private Sub MapsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MapsToolStripMenuItem.Click
        Maps.Show()
    End Sub

    Private Sub AlarmClockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AlarmClockToolStripMenuItem.Click
        Alarm_Clock.Show()
    End Sub

    Private Sub AppointmentCalendarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AppointmentCalendarToolStripMenuItem.Click
        Appointment_Calendar.Show()
    End Sub

    Private Sub SecurityCameraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SecurityCameraToolStripMenuItem.Click
        SecurityCam.Show()
    End Sub

    Private Sub EmailFormToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmailFormToolStripMenuItem.Click
        Email.Show()
    End Sub

    Private Sub MusicLibraryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MusicLibraryToolStripMenuItem.Click
        Music_Library.Show()
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalculatorToolStripMenuItem.Click
        Calculator.Show()
    End Sub

    Private Sub AgendaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AgendaToolStripMenuItem.Click
        Agenda.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        Settings.Show()
    End Sub

    Private Sub HuraButton4_Click(sender As Object, e As EventArgs) Handles HuraButton4.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' ShowInTaskbar is set to True so the minimized window can still be reached from the taskbar.
    ''' This differs from the tray path, which hides the form completely.
    ''' </summary>
    Private Sub HuraButton3_Click(sender As Object, e As EventArgs) Handles HuraButton3.Click
        Me.WindowState = FormWindowState.Minimized
        Me.ShowInTaskbar = True
    End Sub

End Class
