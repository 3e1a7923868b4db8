Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Every test body runs on one UI thread: the forms, their timers and the program's default
' instances (My.Forms) belong to the thread that made them.
Friend Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each item In Work.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Public Sub Run(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ' Pumps messages, so that the program's timers tick, until the condition holds or time runs out.
    Public Function Pump(condition As Func(Of Boolean), Optional seconds As Double = 10) As Boolean
        Dim stopAt = Date.Now.AddSeconds(seconds)
        Do Until condition() OrElse Date.Now > stopAt
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Return condition()
    End Function

    ' Raises a control's event as the control itself does (OnClick, OnMouseClick, ...).
    Public Sub Raise(target As Object, method As String, args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public,
                                   Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ' The main window as Form3 shows it, after its first rebuild.
    Public Function OpenBoard() As Form1
        Dim board As New Form1()
        board.Show()
        Rebuilt(board)
        Return board
    End Function

    ' Waits for the one rebuild (Timer1_Tick) that a change starts.
    Public Sub Rebuilt(board As Form1)
        Assert.True(Pump(Function() Not board.Timer1.Enabled))
    End Sub

    Public Function Pixel(image As Image) As Color
        Return DirectCast(image, Bitmap).GetPixel(0, 0)
    End Function
End Module
