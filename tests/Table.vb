Imports System.Reflection
Imports System.Threading

''' <summary>
''' Starts the program once through Module1.Main on a thread of its own, as a user starts it, and
''' runs each test's steps on that thread, inside the DoEvents loop that the game runs in.
''' </summary>
Module Table
    Private ReadOnly StartLock As New Object
    Private Started As Boolean

    Sub Start()
        SyncLock StartLock
            If Started Then Return
            ' No settings file at the first start, so Main writes one as a new install does.
            For Each OldFile As String In IO.Directory.GetFiles(Application.StartupPath, "*.cfg")
                IO.File.Delete(OldFile)
            Next
            Dim Ready As New ManualResetEvent(False)
            Dim UiThread As New Thread(Sub()
                                           ' Module1 and its forms are made on this thread.
                                           AppExitFlag = False
                                           Ready.Set()
                                           Module1.Main()
                                       End Sub)
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.IsBackground = True
            UiThread.Start()
            Ready.WaitOne()
            Do Until TheTable.IsHandleCreated AndAlso TheTable.Visible
                Thread.Sleep(50)
            Loop
            Started = True
        End SyncLock
    End Sub

    ''' <summary>
    ''' Runs Steps on the program's thread and waits until they are done.
    ''' </summary>
    Sub Run(ByVal Steps As Action)
        Start()
        TheTable.Invoke(Steps)
    End Sub

    ''' <summary>
    ''' Starts Steps on the program's thread without waiting, for steps that wait on the game loop.
    ''' </summary>
    Function Post(ByVal Steps As Action) As IAsyncResult
        Start()
        Return TheTable.BeginInvoke(Steps)
    End Function

    ''' <summary>
    ''' Calls one of the table's own handlers or routines by name.
    ''' </summary>
    Function Handler(ByVal Name As String, ByVal ParamArray Args() As Object) As Object
        Return GetType(TableTop_form).GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(TheTable, Args)
    End Function
End Module
