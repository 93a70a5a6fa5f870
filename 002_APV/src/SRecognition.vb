' Listens for spoken Simplified Chinese commands and appends each recognized phrase to a display
' control. The constructor picks the recognizer, BeginRec loads a grammar of the phrases in
' Voice.Commands and starts continuous recognition, and StopRecognition ends it. Without a
' matching recognizer, recognizer stays Nothing and starting or stopping does nothing.
Imports System.Globalization
Imports System.Speech.Recognition

Public Class SRecognition
    Public recognizer As SpeechRecognitionEngine = Nothing
    Public cDisplay As Windows.Forms.Control

    Public Sub New()
        ' Get the recognizer for Simplified Chinese
        Dim ci As New CultureInfo("zh-CN")

        For Each ri As RecognizerInfo In SpeechRecognitionEngine.InstalledRecognizers()
            ' Both the culture and this exact Id must match, and the first such recognizer is
            ' taken.
            If ri.Culture.Equals(ci) AndAlso ri.Id = "MS-2052-80-DESK" Then
                Me.recognizer = New SpeechRecognitionEngine(ri)
                Return
            End If
        Next
    End Sub
    Public Sub BeginRec(tbResult As Windows.Forms.Control)
        TurnSpeechRecognitionOn()
        cDisplay = tbResult
    End Sub
    Public Sub StopRecognition()
        TurnSpeechRecognitionOff()
    End Sub
    Private Sub TurnSpeechRecognitionOn()
        If recognizer Is Nothing Then
            Return
        End If

        ' Ends a session that is still running, as the input can't change while one runs.
        recognizer.RecognizeAsyncCancel()
        recognizer.SetInputToDefaultAudioDevice()
        ' Choices limits what can be recognized to the listed command phrases.
        Dim commandGrammar As New Grammar(New GrammarBuilder(New Choices(Voice.Commands)))

        recognizer.UnloadAllGrammars()
        recognizer.LoadGrammar(commandGrammar)

        ' Removing first keeps repeated starts from subscribing twice, so each result is appended
        ' once.
        RemoveHandler recognizer.SpeechRecognized, AddressOf recognizer_SpeechRecognized
        AddHandler recognizer.SpeechRecognized, AddressOf recognizer_SpeechRecognized
        Try
            ' Start an asynchronous recognition session
            If Not (recognizer Is Nothing) Then
                ' Multiple mode keeps recognizing until stopped.
                recognizer.RecognizeAsync(RecognizeMode.Multiple)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub TurnSpeechRecognitionOff()
        If Not (recognizer Is Nothing) Then
            recognizer.RecognizeAsyncStop()
        End If
    End Sub

    Private Sub recognizer_SpeechRecognized(ByVal sender As Object, ByVal e As SpeechRecognizedEventArgs)
        ' Results are joined with no separator, so "A" then "B" shows "AB".
        cDisplay.Text = cDisplay.Text & e.Result.Text
    End Sub
End Class
