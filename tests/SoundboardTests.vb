''' <summary>
''' Each test starts the program as its Main does, through My.MyApplication, and presses buttons on the window
''' it opens; the sound tests read which clip the program's shared My.Computer.Audio player now holds.
''' </summary>
Public Class SoundboardTests

    ''' <summary>
    ''' Runs the program on a thread of its own, so that each test starts with its own My.Computer.Audio player,
    ''' hands the window it opened to use, and closes the window if use left it open.
    ''' </summary>
    Private Shared Sub RunProgram(use As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim onIdle As EventHandler = Nothing
        onIdle = Sub(sender, e)
                     RemoveHandler Application.Idle, onIdle
                     Dim opened = Application.OpenForms(0)
                     Try
                         use(opened)
                     Catch ex As Exception
                         failure = ex
                     End Try
                     If Not opened.IsDisposed Then opened.Close()
                 End Sub
        Dim program As New Threading.Thread(Sub()
                                                AddHandler Application.Idle, onIdle
                                                Try
                                                    Call New Global.WindowsApplication1.My.MyApplication().Run(New String() {})
                                                Catch ex As Exception
                                                    failure = ex
                                                End Try
                                            End Sub)
        program.SetApartmentState(Threading.ApartmentState.STA)
        program.Start()
        program.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Shared Sub Press(form As Form, buttonName As String)
        CType(form.Controls(buttonName), Button).PerformClick()
    End Sub

    ''' <summary>The clip that the program's player holds now, read from the runtime's private field.</summary>
    Private Shared Function PlayingClip() As IO.Stream
        Dim audio = Global.WindowsApplication1.My.MyProject.Computer.Audio
        Dim player = audio.GetType().GetField("m_Player", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(audio)
        Return CType(player, Media.SoundPlayer).Stream
    End Function

    <Fact>
    Public Sub StartOpensTheSoundboardWindow()
        RunProgram(Sub(form)
                       Assert.IsType(Of Global.WindowsApplication1.BriroNiaSoundboard)(form)
                       Assert.True(form.Visible)
                       Assert.Equal(12, form.Controls.OfType(Of Button)().Count())
                   End Sub)
    End Sub

    <Fact>
    Public Sub QuitClosesTheWindowAndEndsTheProgram()
        RunProgram(Sub(form)
                       Press(form, "btnQuit")
                       Assert.True(form.IsDisposed)
                   End Sub)
    End Sub

    <Fact>
    Public Sub EachOnceButtonPlaysAClipOfItsOwn()
        RunProgram(Sub(form)
                       Dim lengths As New List(Of Long)
                       For Each name In {"btnApplause", "btnBell", "btnBuzzer", "Foghorn", "btnCoins", "btnJeopardy", "btnTYCA", "btnSeeYouInHell"}
                           Press(form, name)
                           lengths.Add(PlayingClip().Length)
                       Next
                       Assert.Equal(8, lengths.Distinct().Count())
                   End Sub)
    End Sub

    <Fact>
    Public Sub ALoopedClipPlaysUntilAnotherReplacesIt()
        RunProgram(Sub(form)
                       Press(form, "btnClockTick2")
                       Dim clock = PlayingClip()
                       Press(form, "btnCricket")
                       Assert.NotEqual(clock.Length, PlayingClip().Length)
                   End Sub)
    End Sub

    <Fact>
    Public Sub StopReplacesTheLoopWithTheBlankClip()
        RunProgram(Sub(form)
                       Press(form, "btnClockTick2")
                       Press(form, "btnStop")
                       Assert.Equal(Global.WindowsApplication1.My.Resources.blank2.Length, PlayingClip().Length)
                   End Sub)
    End Sub
End Class
