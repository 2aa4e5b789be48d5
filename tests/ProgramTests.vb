Imports System.Threading

''' <summary>
''' Runs the whole program from its Main, in an application domain of its own, so that it can end.
''' </summary>
Public Class ProgramTests

    <Fact>
    Sub StartsAtLoginAndEndsWithCloseOrTheXButton()
        For Each way In {"Close", "X"}
            Dim domain = AppDomain.CreateDomain(way, Nothing, AppDomain.CurrentDomain.SetupInformation)
            Try
                Dim program = CType(domain.CreateInstanceAndUnwrap(GetType(Program).Assembly.FullName, GetType(Program).FullName), Program)
                Assert.Equal("Login ends", program.Run(way))
            Finally
                AppDomain.Unload(domain)
            End Try
        Next
    End Sub

    Public Class Program
        Inherits MarshalByRefObject

        ''' <summary>
        ''' Starts the program, logs in from its first window and ends it the given way; tells the
        ''' first window's type and whether the program then ends.
        ''' </summary>
        Function Run(way As String) As String
            Console.SetIn(New IO.StringReader(If(way = "Close", "Close" + vbLf, "")))
            Console.SetOut(New IO.StringWriter)
            Dim main As New Thread(Sub() Daily_Partner.My.MyApplication.Main({}))
            main.SetApartmentState(ApartmentState.STA)
            main.Start()
            Dim first As Form = Nothing
            For wait = 1 To 100
                Thread.Sleep(100)
                first = Application.OpenForms.Cast(Of Form).FirstOrDefault()
                If first IsNot Nothing Then Exit For
            Next
            first.Invoke(Sub()
                             CType(first, Login).TextBox1.Text = "Sam"
                             CType(first, Login).HuraButton3.PerformClick()
                         End Sub)
            Dim window = Application.OpenForms.OfType(Of DailyPartner).Single()
            If way = "X" Then window.Invoke(Sub() window.HuraButton4.PerformClick())
            Return first.GetType().Name + If(main.Join(10000), " ends", " goes on")
        End Function
    End Class

End Class
