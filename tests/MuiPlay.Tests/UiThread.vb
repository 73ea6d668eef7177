Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs every test on one thread, as the program runs: the default forms, My.Application and the
''' save handler that My.Settings attaches to it belong to the thread that first uses them.
''' </summary>
Friend Module UiThread

    ''' <summary>
    ''' The program's default forms on this thread.
    ''' </summary>
    Public ReadOnly Property Forms As Global.MuiPlay.My.MyProject.MyForms
        Get
            Return Global.MuiPlay.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' The program's My.Settings; first read on this thread, it attaches its save handler here.
    ''' </summary>
    Public ReadOnly Property Settings As Global.MuiPlay.My.MySettings
        Get
            Return Global.MuiPlay.My.MySettings.Default
        End Get
    End Property

    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private Worker As Thread

    Public Sub Run(ByVal test As Action)
        If Worker Is Nothing Then
            Worker = New Thread(Sub()
                                    For Each item In Work.GetConsumingEnumerable()
                                        item()
                                    Next
                                End Sub)
            Worker.IsBackground = True
            Worker.SetApartmentState(ApartmentState.STA)
            Worker.Start()
        End If
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEventSlim
        Work.Add(Sub()
                     Try
                         test()
                     Catch ex As Exception
                         failure = ExceptionDispatchInfo.Capture(ex)
                     End Try
                     done.Set()
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Runs the action inside the next message loop, such as that of a modal dialog.
    ''' </summary>
    Public Sub Later(ByVal action As Action)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   timer.Dispose()
                                   action()
                               End Sub
        timer.Start()
    End Sub

End Module
