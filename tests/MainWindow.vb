''' <summary>
''' The main window that every voice test talks to, opened once from Login as user Sam.
''' </summary>
Module MainWindow

    Public ReadOnly Greeting As String = LogIn()

    Private Function LogIn() As String
        Run(Sub()
                Dim forms = Daily_Partner.My.MyProject.Forms
                forms.Login.Show()
                forms.Login.TextBox1.Text = "Sam"
                forms.Login.HuraButton3.PerformClick()
            End Sub)
        Return Heard("Sam")
    End Function

    ''' <summary>
    ''' Runs the action on the UI thread with the main window.
    ''' </summary>
    Function Main(Of T)(f As Func(Of DailyPartner, T)) As T
        Dim greeted = Greeting
        Return Run(Function() f(Daily_Partner.My.MyProject.Forms.DailyPartner))
    End Function

End Module
