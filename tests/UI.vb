Imports System.Collections.Concurrent
Imports System.IO
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one UI thread with its message loop, as the program does (My.Forms
''' keeps its default instances per thread). The speech stand-in's microphone and speaker are
''' standard input and output: Say feeds a line, Heard waits for a spoken answer.
''' </summary>
Module UI

    Private ReadOnly Microphone As New Feed
    Private ReadOnly Speaker As New StringWriter
    Private ReadOnly Context As SynchronizationContext = StartLoop()

    Private Function StartLoop() As SynchronizationContext
        Dim ready As New ManualResetEventSlim
        Dim ctx As SynchronizationContext = Nothing
        Dim t As New Thread(Sub()
                                ctx = New WindowsFormsSynchronizationContext
                                SynchronizationContext.SetSynchronizationContext(ctx)
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        ready.Wait()
        Console.SetIn(Microphone)
        Console.SetOut(Speaker)
        Return ctx
    End Function

    Function Run(Of T)(f As Func(Of T)) As T
        Dim result As T
        Dim err As Exception = Nothing
        Context.Send(Sub()
                         Try
                             result = f()
                         Catch ex As Exception
                             err = ex
                         End Try
                     End Sub, Nothing)
        If err IsNot Nothing Then Throw New TargetInvocationException(err)
        Return result
    End Function

    Sub Run(a As Action)
        Run(Function()
                a()
                Return True
            End Function)
    End Sub

    ''' <summary>
    ''' Starts the action on the UI thread without waiting, for one that shows a modal box.
    ''' </summary>
    Sub Post(a As Action)
        Context.Post(Sub() a(), Nothing)
    End Sub

    Sub WaitFor(condition As Func(Of Boolean), what As String)
        Dim limit = Now.AddSeconds(10)
        Do Until Run(condition)
            If Now > limit Then Throw New TimeoutException("Waited in vain for " + what)
            Thread.Sleep(50)
        Loop
    End Sub

    Sub Say(line As String)
        Microphone.Lines.Add(line)
    End Sub

    ''' <summary>
    ''' Waits until the text has been spoken, and returns all that was spoken since the last call.
    ''' </summary>
    Function Heard(text As String) As String
        Dim spoken As String = ""
        WaitFor(Function()
                    spoken = Speaker.ToString()
                    If Not spoken.Contains(text) Then Return False
                    Speaker.GetStringBuilder().Clear()
                    Return True
                End Function, "speech: " + text)
        Return spoken
    End Function

    Sub Forget()
        Thread.Sleep(300)
        Heard("")
    End Sub

    ''' <summary>
    ''' Waits for the message box that the UI thread shows, answers it and returns its text.
    ''' </summary>
    Function Answer(result As DialogResult) As String
        Dim box = Dialog("MessageBoxForm")
        Return Run(Function()
                       box.DialogResult = result
                       Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                   End Function)
    End Function

    ''' <summary>
    ''' Waits for the modal window of Mono's that has this type name, and returns it.
    ''' </summary>
    Function Dialog(typeName As String) As Form
        Dim box As Form = Nothing
        WaitFor(Function()
                    box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = typeName)
                    Return box IsNot Nothing
                End Function, typeName)
        Return box
    End Function

    Function IsOpen(Of T As Form)() As Boolean
        Return Run(Function() Application.OpenForms.OfType(Of T).Any(Function(f) f.Visible))
    End Function

    Private Class Feed
        Inherits TextReader

        Public ReadOnly Lines As New BlockingCollection(Of String)

        Public Overrides Function ReadLine() As String
            Return Lines.Take()
        End Function
    End Class

End Module
