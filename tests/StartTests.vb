Imports System.IO
Imports System.Reflection

Public Class StartTests

    <Fact>
    Sub StartsWithTheLoginWindow()
        Run(Sub()
                Dim app As New Daily_Partner.My.MyApplication
                app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
                Assert.IsType(Of Login)(app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app))
            End Sub)
    End Sub

    <Fact>
    Sub LoginGreetsByNameAndWritesTheLoadLog()
        Dim log = Application.StartupPath + "/Logs/OnLoad.log"
        Assert.Contains("Hello Sam", MainWindow.Greeting)
        Assert.Contains(" Loaded Successfuly!", File.ReadAllText(log))
        Assert.False(IsOpen(Of Login))
    End Sub

End Class
