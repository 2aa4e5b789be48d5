Imports System.IO

''' <summary>
''' Each test speaks a phrase into the microphone feed and checks the main window's spoken answer,
''' the window state or the box it raises.
''' </summary>
Public Class VoiceTests

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this runs before each one: it makes sure the
    ''' login has happened and the main window exists, then drops leftover speech so Heard sees only
    ''' this test's answers.
    ''' </summary>
    Sub New()
        Main(Function(w) w.Visible)
        Forget()
    End Sub

    <Fact>
    Sub AnswersGreetingsAndThanksByName()
        Say("Hello")
        Heard("Hey Sam")
        Say("hey")
        Heard("Hello Sam")
        Say("Hi!")
        Heard("Hi there! Sam")
        Say("Thank you")
        Heard("No Problem")
    End Sub

    <Fact>
    Sub TellsTheTimeAndTheDay()
        Say("what time is it")
        ' The pattern needs a digit after the phrase, so a reply without the actual time fails.
        Assert.Matches("The time is \d", Heard("The time is"))
        Say("What day is today?")
        ' The expected day is formatted with the current culture's long date, as the program is
        ' expected to use.
        Heard("Today is " + Today.ToLongDateString)
    End Sub

    <Fact>
    Sub HidesShowsAndMinimizesToTheTrayAndBack()
        Say("Hide")
        Heard("Ok")
        ' Hide only minimizes; the window is still visible, unlike after the tray command below.
        WaitFor(Function() Main(Function(w) w.WindowState = FormWindowState.Minimized), "minimized")
        Say("Minimize to System Tray")
        Heard("Just let me know")
        Assert.False(Main(Function(w) w.Visible))
        Assert.True(Main(Function(w) w.NotifyIcon1.Visible AndAlso w.NotifyIcon1.Icon IsNot Nothing))
        Main(Function(w)
                 ' The first item of the tray icon's menu must restore the window to its normal
                 ' state.
                 w.NotifyIcon1.ContextMenuStrip.Items.OfType(Of ToolStripMenuItem).First().PerformClick()
                 Return 0
             End Function)
        WaitFor(Function() Main(Function(w) w.Visible AndAlso w.WindowState = FormWindowState.Normal), "restored")
        Main(Function(w)
                 w.HuraButton3.PerformClick()
                 Return 0
             End Function)
        WaitFor(Function() Main(Function(w) w.WindowState = FormWindowState.Minimized), "minimized")
        Say("Show")
        Heard("Okey")
        WaitFor(Function() Main(Function(w) w.WindowState = FormWindowState.Normal), "shown")
    End Sub

    <Fact>
    Sub CommandsShowsTheListAndHideHidesIt()
        Assert.True(Main(Function(w)
                             w.HuraButton1.PerformClick()
                             Return w.HuraComboBox1.Visible AndAlso w.HuraComboBox1.Items.Contains("Open Calculator")
                         End Function))
        Assert.False(Main(Function(w)
                              ' LinkLabel has no PerformClick, so its protected OnLinkClicked is
                              ' invoked through reflection with the first link. Both the list and
                              ' the link must be hidden afterwards.
                              w.LinkLabel1.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w.LinkLabel1, {New LinkLabelLinkClickedEventArgs(w.LinkLabel1.Links(0))})
                              Return w.HuraComboBox1.Visible OrElse w.LinkLabel1.Visible
                          End Function))
    End Sub

    <Fact>
    Sub EachToolPhraseOpensItsWindow()
        ' Each phrase maps to the window type it must open.
        Dim tools As New Dictionary(Of String, Type) From {
            {"Open Calculator", GetType(Calculator)}, {"Open Agenda", GetType(Agenda)}, {"Update", GetType(Update_Manager)},
            {"Open Alarm Clock", GetType(Alarm_Clock)}, {"Open Appointment Calendar", GetType(Appointment_Calendar)},
            {"Open Music Library", GetType(Music_Library)}, {"Email", GetType(Email)}, {"Open Maps", GetType(Maps)},
            {"Open Speech to Text", GetType(Speech_To_Text)}}
        For Each tool In tools
            Say(tool.Key)
            WaitFor(Function() Application.OpenForms.Cast(Of Form).Any(Function(f) f.GetType() Is tool.Value AndAlso f.Visible), tool.Key)
            ' Each window is closed before the next phrase so the next check cannot be satisfied
            ' by a window left open.
            Run(Sub() Application.OpenForms.Cast(Of Form).First(Function(f) f.GetType() Is tool.Value).Close())
        Next
    End Sub

    <Fact>
    Sub ApologizesForABrowserThatIsMissing()
        Say("Open Firefox")
        ' The error box comes first and is closed with OK; only then is the apology checked.
        Assert.StartsWith("Error: ", Answer(DialogResult.OK))
        Heard("We couldn't detect Mozilla Firefox on this computer")
    End Sub

    <Fact>
    Sub ShutsDownOnlyWhenConfirmed()
        Say("Shut Down")
        ' Yes confirms the shutdown, while No and Cancel must both abort it without announcing it.
        Answer(DialogResult.Yes)
        Heard("The Computer will shut down in less than a minute")
        Say("Shut Down")
        Answer(DialogResult.No)
        Assert.DoesNotContain("will shut down", Heard("Shut Down aborted"))
        Say("Shut Down")
        Answer(DialogResult.Cancel)
        Assert.DoesNotContain("will shut down", Heard("Shut Down aborted"))
    End Sub

    <Fact>
    Sub CleaningDeletesTheFilesDirectlyInTemp()
        ' A GUID-named folder stands in for TEMP, with one file at the top and one inside a
        ' subfolder.
        Dim temp = Path.Combine(Path.GetTempPath(), "dp-temp-" + Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(temp, "folder"))
        File.WriteAllText(Path.Combine(temp, "junk.tmp"), "x")
        File.WriteAllText(Path.Combine(temp, "folder", "kept.tmp"), "x")
        Environment.SetEnvironmentVariable("TEMP", temp)
        Say("Clean my Computer")
        Heard("PC Cleanup Finished!")
        Assert.False(File.Exists(Path.Combine(temp, "junk.tmp")))
        ' The file in the subfolder must survive, so cleaning reaches only files directly inside
        ' TEMP.
        Assert.True(File.Exists(Path.Combine(temp, "folder", "kept.tmp")))
    End Sub

End Class
