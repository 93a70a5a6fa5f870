' Stand-in for the speech recognizer of System.Speech, which Mono does not have. It stands for a
' machine with one recognizer installed (culture zh-CN, Id MS-2052-80-DESK). Its microphone is
' the text file named by the environment variable SPEECH_INPUT, one spoken phrase a line.
Namespace Recognition

    Public Enum RecognizeMode
        Multiple = 1
    End Enum

    Public Class RecognizerInfo
        Public ReadOnly Property Culture As New CultureInfo("zh-CN")
        Public ReadOnly Property Id As String = "MS-2052-80-DESK"
    End Class

    Public Class Choices
        Friend ReadOnly Phrases As String()

        Public Sub New(ParamArray phrases As String())
            Me.Phrases = phrases
        End Sub
    End Class

    Public Class GrammarBuilder
        Friend ReadOnly Choices As Choices

        Public Sub New(alternateChoices As Choices)
            Choices = alternateChoices
        End Sub
    End Class

    Public Class Grammar
        Friend ReadOnly Builder As GrammarBuilder

        Public Sub New(builder As GrammarBuilder)
            Me.Builder = builder
        End Sub
    End Class

    Public Class RecognitionResult
        Public ReadOnly Property Text As String

        Friend Sub New(text As String)
            Me.Text = text
        End Sub
    End Class

    Public Class SpeechRecognizedEventArgs
        Inherits EventArgs

        Public ReadOnly Property Result As RecognitionResult

        Friend Sub New(result As RecognitionResult)
            Me.Result = result
        End Sub
    End Class

    Public Class SpeechRecognitionEngine
        Private ReadOnly grammars As New List(Of Grammar)
        Private input As String
        ' The running recognition, or Nothing. Phrases of an ended one are not raised.
        Private session As Object

        Public Event SpeechRecognized As EventHandler(Of SpeechRecognizedEventArgs)

        Public Shared Function InstalledRecognizers() As ReadOnlyCollection(Of RecognizerInfo)
            Return New ReadOnlyCollection(Of RecognizerInfo)({New RecognizerInfo()})
        End Function

        Public Sub New(recognizerInfo As RecognizerInfo)
        End Sub

        ''' <summary>
        ''' Takes SPEECH_INPUT as the microphone. Without it, throws as on a machine with no microphone.
        ''' Like the input of a real recognizer, it can't change while recognition runs.
        ''' </summary>
        Public Sub SetInputToDefaultAudioDevice()
            If session IsNot Nothing Then
                Throw New InvalidOperationException("Cannot perform this operation while the recognizer is doing recognition.")
            End If
            input = Environment.GetEnvironmentVariable("SPEECH_INPUT")
            If String.IsNullOrEmpty(input) OrElse Not File.Exists(input) Then
                Throw New InvalidOperationException("Cannot find the requested audio input device.")
            End If
        End Sub

        Public Sub UnloadAllGrammars()
            grammars.Clear()
        End Sub

        Public Sub LoadGrammar(grammar As Grammar)
            grammars.Add(grammar)
        End Sub

        ''' <summary>
        ''' Hears the whole input. Each line that is a phrase of a loaded grammar is raised later,
        ''' in order, on the thread that started recognition, unless this recognition has ended by then.
        ''' </summary>
        Public Sub RecognizeAsync(mode As RecognizeMode)
            Dim current As New Object
            session = current
            For Each phrase In File.ReadAllLines(input)
                If grammars.Exists(Function(g) g.Builder.Choices.Phrases.Contains(phrase)) Then
                    AsyncOperationManager.SynchronizationContext.Post(Sub() Recognize(current, phrase), Nothing)
                End If
            Next
        End Sub

        Public Sub RecognizeAsyncStop()
            session = Nothing
        End Sub

        Public Sub RecognizeAsyncCancel()
            session = Nothing
        End Sub

        Private Sub Recognize(current As Object, phrase As String)
            If current Is session Then
                RaiseEvent SpeechRecognized(Me, New SpeechRecognizedEventArgs(New RecognitionResult(phrase)))
            End If
        End Sub
    End Class

End Namespace
