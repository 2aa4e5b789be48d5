' Stand-in for System.Speech, which Mono lacks; the engine, microphone and speakers are a host that
' can't be had here. Standard input is the microphone: each line typed is one utterance, heard by
' every engine listening at the time. The synthesizer writes what it speaks to standard output.
Imports System.Threading

Namespace System.Speech.Synthesis

    Public Class SpeechSynthesizer
        Public Sub SpeakAsync(textToSpeak As String)
            Console.WriteLine(textToSpeak)
        End Sub
    End Class

End Namespace

Namespace System.Speech.Recognition

    Public Enum RecognizeMode
        [Single]
        Multiple
    End Enum

    Public Class Grammar
        Private ReadOnly phrases As New List(Of String)

        Friend Sub New()
        End Sub

        ''' <summary>
        ''' Only the root rule's one-of items become phrases here. The Rules list is never read,
        ''' whereas System.Speech builds the grammar from the document's rules.
        ''' </summary>
        Public Sub New(srgsDocument As SrgsGrammar.SrgsDocument)
            For Each oneOf In srgsDocument.Root.Elements
                phrases.AddRange(oneOf.Items)
            Next
        End Sub

        ''' <summary>
        ''' Returns the phrase as written in the grammar that the line says, ignoring case and
        ''' punctuation, or Nothing.
        ''' </summary>
        Friend Overridable Function Match(line As String) As String
            Dim heard = Words(line)
            Return phrases.Find(Function(p) Words(p) = heard)
        End Function

        Private Shared Function Words(text As String) As String
            Dim kept = text.ToLowerInvariant().Where(Function(c) Char.IsLetterOrDigit(c) OrElse Char.IsWhiteSpace(c)).ToArray()
            Return String.Join(" ", New String(kept).Split(New Char() {}, StringSplitOptions.RemoveEmptyEntries))
        End Function
    End Class

    Public Class DictationGrammar
        Inherits Grammar

        Friend Overrides Function Match(line As String) As String
            Return line
        End Function
    End Class

    Public Class RecognitionResult
        Public ReadOnly Property Text As String

        Friend Sub New(text As String)
            Me.Text = text
        End Sub
    End Class

    Public Class RecognitionEventArgs
        Inherits EventArgs

        Public ReadOnly Property Result As RecognitionResult

        Friend Sub New(text As String)
            Result = New RecognitionResult(text)
        End Sub
    End Class

    Public Class SpeechRecognizedEventArgs
        Inherits RecognitionEventArgs

        Friend Sub New(text As String)
            MyBase.New(text)
        End Sub
    End Class

    Public Class RecognizeCompletedEventArgs
        Inherits EventArgs
    End Class

    Public Class SpeechRecognitionEngine
        Public Event SpeechRecognized As EventHandler(Of SpeechRecognizedEventArgs)
        Public Event RecognizeCompleted As EventHandler(Of RecognizeCompletedEventArgs)

        Private ReadOnly grammars As New List(Of Grammar)
        Private context As SynchronizationContext
        Private mode As RecognizeMode
        Private listening As Boolean

        ''' <summary>
        ''' Has an empty body, because input here is always standard input. System.Speech instead
        ''' binds the default recording device and can fail when none is present.
        ''' </summary>
        Public Sub SetInputToDefaultAudioDevice()
        End Sub

        Public Sub LoadGrammar(grammar As Grammar)
            grammars.Add(grammar)
        End Sub

        Public Sub RecognizeAsync()
            RecognizeAsync(RecognizeMode.Single)
        End Sub

        ''' <summary>
        ''' Starts listening; the events are raised through the SynchronizationContext of the
        ''' caller's thread.
        ''' </summary>
        Public Sub RecognizeAsync(mode As RecognizeMode)
            SyncLock Microphone.Listeners
                If listening Then Throw New InvalidOperationException("Cannot perform this operation while the recognizer is doing recognition.")
                listening = True
                Me.mode = mode
                context = If(SynchronizationContext.Current, New SynchronizationContext())
                Microphone.Listen(Me)
            End SyncLock
        End Sub

        Public Sub RecognizeAsyncStop()
            SyncLock Microphone.Listeners
                If Not listening Then Return
                ' Listening ends at once. System.Speech's RecognizeAsyncStop instead lets the
                ' recognition in progress finish before it stops.
                EndRound()
            End SyncLock
        End Sub

        ''' <summary>
        ''' Called on the microphone's thread for each line heard.
        ''' </summary>
        Friend Sub Hear(line As String)
            Dim phrase As String = Nothing
            For Each g In grammars
                phrase = g.Match(line)
                If phrase IsNot Nothing Then Exit For
            Next
            SyncLock Microphone.Listeners
                If Not listening Then Return
                If phrase IsNot Nothing Then context.Post(Sub() RaiseEvent SpeechRecognized(Me, New SpeechRecognizedEventArgs(phrase)), Nothing)
                If mode = RecognizeMode.Single Then EndRound()
            End SyncLock
        End Sub

        Private Sub EndRound()
            listening = False
            Microphone.Listeners.Remove(Me)
            context.Post(Sub() RaiseEvent RecognizeCompleted(Me, New RecognizeCompletedEventArgs()), Nothing)
        End Sub
    End Class

    ''' <summary>
    ''' Reads standard input while any engine listens and hands each line to every listening engine.
    ''' </summary>
    Friend Module Microphone
        Friend ReadOnly Listeners As New List(Of SpeechRecognitionEngine)
        Private reader As Thread

        ' Called with Listeners locked.
        Friend Sub Listen(engine As SpeechRecognitionEngine)
            Listeners.Add(engine)
            Monitor.PulseAll(Listeners)
            If reader Is Nothing Then
                reader = New Thread(AddressOf Run) With {.IsBackground = True}
                reader.Start()
            End If
        End Sub

        Private Sub Run()
            Do
                SyncLock Listeners
                    Do While Listeners.Count = 0
                        Monitor.Wait(Listeners)
                    Loop
                End SyncLock
                Dim line = Console.In.ReadLine()
                Dim hearers As SpeechRecognitionEngine()
                SyncLock Listeners
                    If line Is Nothing Then
                        reader = Nothing
                        Return
                    End If
                    hearers = Listeners.ToArray()
                End SyncLock
                For Each engine In hearers
                    engine.Hear(line)
                Next
            Loop
        End Sub
    End Module

End Namespace

Namespace System.Speech.Recognition.SrgsGrammar

    Public Class SrgsDocument
        Public ReadOnly Property Rules As New List(Of SrgsRule)
        Public Property Root As SrgsRule
    End Class

    Public Class SrgsRule
        Public ReadOnly Property Id As String
        Friend ReadOnly Elements As New List(Of SrgsOneOf)

        Public Sub New(id As String)
            Me.Id = id
        End Sub

        Public Sub Add(oneOf As SrgsOneOf)
            Elements.Add(oneOf)
        End Sub
    End Class

    Public Class SrgsOneOf
        Friend ReadOnly Items As String()

        Public Sub New(ParamArray alternateItems As String())
            Items = alternateItems
        End Sub
    End Class

End Namespace
