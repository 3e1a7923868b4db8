Imports System.Linq
Imports Res = Light_Board_Genie.My.Resources.Resources

Public Class StartTests
    ' Runs the program as its Main does; atHandover gets the windows once the main one shows. A
    ' program still running 5 s later is ended here, and Stuck tells so.
    Private Shared Stuck As Boolean

    ''' <summary>
    ''' app.Run blocks until the program ends; the watcher timer belongs to the same thread, so it
    ''' ticks inside the program's own message loop.
    ''' </summary>
    Private Shared Function RunProgram(atHandover As Action(Of Form1, Form3)) As List(Of Color)
        Dim frames As New List(Of Color)
        ' handedOver is set at the first tick that finds Form1 visible, and from then on the ticks
        ' only count down the 5 s.
        Dim handedOver As Date? = Nothing
        Dim watcher As New Timer With {.Interval = 15}
        Stuck = False
        AddHandler watcher.Tick, Sub()
                                     Dim splash = Application.OpenForms.OfType(Of Form3)().FirstOrDefault()
                                     Dim board = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
                                     If handedOver.HasValue Then
                                         If (Date.Now - handedOver.Value).TotalSeconds < 5 Then Return
                                         Stuck = True
                                         watcher.Stop()
                                         splash?.Close()
                                     ElseIf board IsNot Nothing AndAlso board.Visible Then
                                         handedOver = Date.Now
                                         atHandover(board, splash)
                                     ElseIf splash?.PictureBox1.BackgroundImage IsNot Nothing Then
                                         Dim frame = Pixel(splash.PictureBox1.BackgroundImage)
                                         ' Only changes are recorded: a frame equal to the last
                                         ' one is skipped, so frames is the sequence of distinct
                                         ' images seen.
                                         If frames.Count = 0 OrElse frames.Last() <> frame Then frames.Add(frame)
                                     End If
                                 End Sub
        watcher.Start()
        ' No arguments are passed, as when the program is started plainly.
        Dim app As New Light_Board_Genie.My.MyApplication()
        app.Run(New String() {})
        watcher.Dispose()
        Return frames
    End Function

    <Fact>
    Public Sub SplashPlaysItsFramesThenHandsOverToTheMainWindow()
        Ui.Run(Sub()
                   Dim splashHidden As Boolean
                   Dim started = Date.Now
                   Dim frames = RunProgram(Sub(board, splash)
                                               ' The splash must already be hidden by the time the
                                               ' main window shows.
                                               splashHidden = Not splash.Visible
                                               ' Disposing the board and closing the splash should
                                               ' end app.Run; otherwise the watcher marks Stuck
                                               ' after 5 s.
                                               board.Dispose()
                                               splash.Close()
                                           End Sub)
                   ' The frames come in the order Timer1_Tick gives (one may fall between two looks).
                   Dim expected = {Res._1, Res._2, Res._1, Res._3, Res._1, Res._2, Res._4, Res._5, Res._6}.Select(AddressOf Pixel).ToList()
                   Dim at = 0
                   For Each frame In frames
                       ' Each search starts where the last one matched, so frames must follow the
                       ' expected order, though missed frames are allowed; repeats of Res._1 are
                       ' told apart by their position.
                       at = expected.IndexOf(frame, at)
                       Assert.True(at >= 0)
                   Next
                   Assert.Equal(expected.First(), frames.First())
                   Assert.Equal(expected.Last(), frames.Last())
                   ' At least 6 of the 9 changes must be caught at a 15 ms poll.
                   Assert.True(frames.Count >= 6)
                   Assert.True(splashHidden)
                   Assert.False(Stuck)
                   ' Start to return takes at least 2.5 s, so the splash plays out before the
                   ' handover.
                   Assert.True((Date.Now - started).TotalSeconds >= 2.5)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowEndsTheProgram()
        Ui.Run(Sub()
                   Dim splash As Form3 = Nothing
                   Dim started = Date.Now
                   RunProgram(Sub(board, s)
                                  splash = s
                                  board.Close()
                              End Sub)
                   Assert.False(Stuck)
                   Assert.True(splash.IsDisposed)
                   Assert.True((Date.Now - started).TotalSeconds >= 2.5)
               End Sub)
    End Sub
End Class
