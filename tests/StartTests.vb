Imports System.IO

Public Class StartTests

    <Fact>
    Sub LoginGreetsByNameAndWritesTheLoadLog()
        Dim log = Application.StartupPath + "/Logs/OnLoad.log"
        Assert.Contains("Hello Sam", MainWindow.Greeting)
        ' The write time must fall after this test process started, so a load log left behind by
        ' an earlier run cannot pass the check.
        Assert.True(File.GetLastWriteTime(log) >= Process.GetCurrentProcess().StartTime)
        Assert.Matches("Daily Partner [\d.]+ Loaded Successfuly!$", File.ReadAllLines(log).Last())
        Assert.False(IsOpen(Of Login))
    End Sub

End Class
