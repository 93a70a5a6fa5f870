''' <summary>
''' These tests drive the viewer in-process through its application object, giving it arguments and
''' watching its forms from timers on the UI thread. RunViewer starts the message loop, runs an
''' optional action once, and polls a check until it succeeds or 20 seconds pass; it then closes the
''' main window so Run returns. The voice tests depend on the SPEECH_INPUT variable read by the
''' recognizer: one test points it at a phrase file and clears it afterwards, and the other needs it
''' unset so that listening fails.
''' </summary>
Public Class ViewerTests

    ''' <summary>
    ''' Runs the viewer as its Main does, with these arguments. Once its message loop runs, a
    ''' timer does act, if any; then, on each tick, it asks done, and closes the main window once
    ''' done says so or after 20 seconds.
    ''' </summary>
    Private Shared Sub RunViewer(args As String(), done As Func(Of Global.APV.Frmmain, Boolean), Optional act As Action = Nothing)
        Dim deadline = DateTime.Now.AddSeconds(20)
        Using start As New Timer With {.Interval = 100, .Enabled = True}, poll As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler start.Tick, Sub()
                                       start.Stop()
                                       act?.Invoke()
                                   End Sub
            AddHandler poll.Tick, Sub()
                                      ' The deadline keeps a stuck viewer from hanging the test
                                      ' run; the assertions then fail on values that were never
                                      ' set.
                                      If done(Global.APV.My.Forms.Frmmain) OrElse DateTime.Now > deadline Then
                                          poll.Stop()
                                          Global.APV.My.Forms.Frmmain.Close()
                                      End If
                                  End Sub
            ' Run blocks until the main window closes, and the timers tick only once its message
            ' loop is going, so act and done always run on the UI thread.
            Call New Global.APV.My.MyApplication().Run(args)
        End Using
    End Sub

    Private Shared Sub ClickVoiceButton()
        Global.APV.My.Forms.Voice.BtnVoice.PerformClick()
    End Sub

    <Fact>
    Public Sub OpenedImageIsShownAndNamedInTheTitle()
        Dim file = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".png")
        Using picture As New Bitmap(4, 3)
            picture.Save(file, Imaging.ImageFormat.Png)
        End Using
        Dim shown As Size, title As String = Nothing

        RunViewer({file}, Function(main)
                              If main.Pic1.Image Is Nothing Then Return False
                              shown = main.Pic1.Image.Size
                              title = main.Text
                              Return True
                          End Function)

        Assert.Equal(New Size(4, 3), shown)
        Assert.Equal(Path.GetFileName(file), title)
    End Sub

    <Fact>
    Public Sub VoiceButtonWritesTheRecognisedCommands()
        Dim input = Path.GetTempFileName()
        ' The middle line must not reach TextBox2, because the expected text is just the first and
        ' third lines joined.
        File.WriteAllLines(input, {"下一张", "随便说说", "全屏"})
        Environment.SetEnvironmentVariable("SPEECH_INPUT", input)
        Dim heard As String = Nothing, reported = False

        Try
            RunViewer({}, Function(main)
                              heard = main.TextBox2.Text
                              reported = Global.APV.My.Forms.ERDLG.Visible
                              If reported Then Global.APV.My.Forms.ERDLG.Close()
                              Return heard = "下一张全屏" OrElse reported
                          End Function, Sub()
                                            ' The second click comes while the first one still listens.
                                            ClickVoiceButton()
                                            ' The recognizer throws from
                                            ' SetInputToDefaultAudioDevice while a recognition
                                            ' runs, and it drops the phrases of an ended one. This
                                            ' passes only if the viewer stops the first listening
                                            ' before restarting, with each phrase written once.
                                            ClickVoiceButton()
                                        End Sub)
        Finally
            ' Cleared so that the no-microphone test finds no input file.
            Environment.SetEnvironmentVariable("SPEECH_INPUT", Nothing)
        End Try

        Assert.False(reported)
        Assert.Equal("下一张全屏", heard)
    End Sub

    <Fact>
    Public Sub VoiceButtonWithoutMicrophoneShowsTheErrorReportAndKeepsRunning()
        ' Replaces any earlier clipboard text, so the report assertions can only pass on text
        ' copied during this run.
        Clipboard.SetText("-")
        Dim report As String = Nothing, closed = False, runningAfterReport = False

        RunViewer({}, Function(main)
                          If closed Then
                              ' One tick after the report closes, the main window must still be
                              ' showing.
                              runningAfterReport = main.Visible
                              Return True
                          End If
                          If Global.APV.My.Forms.ERDLG.Visible Then
                              ' Closed on the second tick that finds it open, so it has stayed open.
                              If report IsNot Nothing Then
                                  Global.APV.My.Forms.ERDLG.Close()
                                  closed = True
                              End If
                              report = Clipboard.GetText()
                          End If
                          Return False
                      End Function, AddressOf ClickVoiceButton)

        Assert.Contains("Cannot find the requested audio input device.", report)
        Assert.Contains("SetInputToDefaultAudioDevice", report)
        Assert.True(runningAfterReport)
    End Sub

End Class
