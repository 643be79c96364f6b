Imports System.Reflection
Imports System.Threading

' The program has one thread for its forms, so the tests take turns on it.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program once through Module1.Main on a thread of its own, as a user starts it, and
''' runs each test's steps on that thread, inside the DoEvents loops that the game runs in.
''' </summary>
Module Table
    Private ReadOnly StartLock As New Object
    Private Started As Boolean
    Private ReadOnly Queue As New Concurrent.ConcurrentQueue(Of Steps)

    ''' <summary>
    ''' Steps queued for the program's thread, and when they are done.
    ''' </summary>
    Private Class Steps
        Public Work As Action
        Public Done As New ManualResetEvent(False)
        Public Failure As Exception
    End Class

    Sub Start()
        SyncLock StartLock
            If Started Then Return
            ' No settings file at the first start, so Main writes one as a new install does.
            For Each OldFile As String In IO.Directory.GetFiles(Application.StartupPath, "*.cfg")
                IO.File.Delete(OldFile)
            Next
            Dim UiThread As New Thread(Sub()
                                           ' Module1 and its forms are made on this thread. The timers run
                                           ' the queued steps inside Main's DoEvents loops; a timer does
                                           ' not tick while its own Tick runs, so three allow steps within
                                           ' steps. DoEvents first gives the thread its message queue;
                                           ' under Mono, timers started before it may never tick.
                                           Application.DoEvents()
                                           For Each Pump As Windows.Forms.Timer In {New Windows.Forms.Timer, New Windows.Forms.Timer, New Windows.Forms.Timer}
                                               Pump.Interval = 10
                                               AddHandler Pump.Tick, AddressOf RunQueued
                                               Pump.Start()
                                           Next
                                           Module1.Main()
                                       End Sub)
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.IsBackground = True
            UiThread.Start()
            Started = True
            Dim Shown As Boolean
            Do Until Shown
                Thread.Sleep(50)
                Run(Sub() Shown = TheTable.Visible)
            Loop
        End SyncLock
    End Sub

    Private Sub RunQueued(ByVal sender As Object, ByVal e As EventArgs)
        Dim Queued As Steps = Nothing
        If Not Queue.TryDequeue(Queued) Then Return
        Try
            Queued.Work()
        Catch ex As Exception
            Queued.Failure = ex
        End Try
        Queued.Done.Set()
    End Sub

    Private Function Enqueue(ByVal Work As Action) As Steps
        Start()
        Dim Queued As New Steps With {.Work = Work}
        Queue.Enqueue(Queued)
        Return Queued
    End Function

    ''' <summary>
    ''' Runs Work on the program's thread and waits until it is done.
    ''' </summary>
    Sub Run(ByVal Work As Action)
        Dim Queued As Steps = Enqueue(Work)
        Assert.True(Queued.Done.WaitOne(60000), "a step did not finish")
        If Queued.Failure IsNot Nothing Then Throw New Exception(Queued.Failure.ToString(), Queued.Failure)
    End Sub

    ''' <summary>
    ''' Starts Work on the program's thread without waiting, for steps that wait on the game loop.
    ''' </summary>
    Function Post(ByVal Work As Action) As WaitHandle
        Return Enqueue(Work).Done
    End Function

    ''' <summary>
    ''' Calls one of the table's own handlers or routines by name.
    ''' </summary>
    Function Handler(ByVal Name As String, ByVal ParamArray Args() As Object) As Object
        Return GetType(TableTop_form).GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(TheTable, Args)
    End Function

    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal Name As IntPtr) As IntPtr
    Private Declare Sub XCloseDisplay Lib "libX11.so.6" (ByVal Display As IntPtr)
    Private Declare Sub XFlush Lib "libX11.so.6" (ByVal Display As IntPtr)
    Private Declare Sub XTestFakeMotionEvent Lib "libXtst.so.6" (ByVal Display As IntPtr, ByVal Screen As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal Delay As ULong)
    Private Declare Sub XTestFakeButtonEvent Lib "libXtst.so.6" (ByVal Display As IntPtr, ByVal Button As Integer, ByVal Press As Integer, ByVal Delay As ULong)

    ''' <summary>
    ''' Drags with the mouse through the X server, as a user's hand does: presses on From, moves
    ''' onto Onto in steps, lets go there, and gives the program a second to end the drop.
    ''' </summary>
    Sub MouseDrag(ByVal From As Control, ByVal Onto As Control)
        Dim Ends(1) As Point
        Run(Sub()
                Ends(0) = From.PointToScreen(New Point(From.Width \ 2, From.Height \ 2))
                Ends(1) = Onto.PointToScreen(New Point(Onto.Width \ 2, Onto.Height \ 2))
            End Sub)
        Dim Display As IntPtr = XOpenDisplay(IntPtr.Zero)
        Dim Pause = Sub(Milliseconds As Integer)
                        XFlush(Display)
                        Thread.Sleep(Milliseconds)
                    End Sub
        XTestFakeMotionEvent(Display, -1, Ends(0).X, Ends(0).Y, 0)
        Pause(100)
        XTestFakeButtonEvent(Display, 1, 1, 0)
        Pause(100)
        For Part As Integer = 1 To 10
            XTestFakeMotionEvent(Display, -1, Ends(0).X + (Ends(1).X - Ends(0).X) * Part \ 10, Ends(0).Y + (Ends(1).Y - Ends(0).Y) * Part \ 10, 0)
            Pause(100)
        Next
        Pause(300)
        XTestFakeButtonEvent(Display, 1, 0, 0)
        Pause(100)
        ' Off the table, so that no tool tip opens while the drop ends and then covers a target.
        XTestFakeMotionEvent(Display, -1, 0, 0, 0)
        Pause(1000)
        XCloseDisplay(Display)
    End Sub

    ''' <summary>
    ''' Waits, on the test's thread, until Check (run on the program's thread) holds.
    ''' </summary>
    Sub WaitFor(ByVal Check As Func(Of Boolean), Optional ByVal Seconds As Integer = 20)
        Dim Until As Date = Now.AddSeconds(Seconds)
        Dim Holds As Boolean
        Do
            Run(Sub() Holds = Check())
            If Holds Then Return
            Assert.True(Now < Until, "timed out")
            Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>
    ''' The tile numbers 1..120 of a face 1..30 (four copies, Copy 1..4).
    ''' </summary>
    Function Tile(ByVal Face As Integer, Optional ByVal Copy As Integer = 1) As Integer
        Return (Face - 1) * 4 + Copy
    End Function

    ''' <summary>
    ''' A new game's first hand dealt from a shuffled wall, as the game loop and BreakWall set it up.
    ''' </summary>
    Sub NewHand()
        ' The last hand's score box is put away, as the game loop does at the end of each hand.
        TheTable.Score_txt.Hide()
        GameCounter = 1
        NewGameReset()
        NewHandReset()
        ShuffleReset()
        TheWall = Shuffle()
        DealTiles()
        TheTable.ShowHand(4)
    End Sub

    ''' <summary>
    ''' Puts Tiles in the concealed slots of Rack from slot 1 and sets its count.
    ''' </summary>
    Sub SetHand(ByVal Rack As Integer, ByVal Count As Integer, ByVal ParamArray Tiles() As Integer)
        For p As Integer = 1 To 40
            PlayersHand(Rack, p) = 0
        Next
        For p As Integer = 0 To Tiles.Length - 1
            PlayersHand(Rack, p + 1) = Tiles(p)
        Next
        PlayersHand(Rack, 0) = Count
    End Sub
End Module
