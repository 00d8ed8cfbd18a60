Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests' steps on one thread with a message loop, as the program runs its forms, and
''' answers the message boxes that a job ends with.
''' </summary>
Friend Module Ui
    Private host As Control

    Friend ReadOnly Property Main As TS_2000_AutoMode.frmMain
        Get
            Return TS_2000_AutoMode.My.MyProject.Forms.frmMain
        End Get
    End Property

    ''' <summary>Runs steps on the UI thread, with frmMain shown (and so loaded).</summary>
    Friend Sub Run(steps As Action)
        If host Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim loopThread As New Thread(Sub()
                                             host = New Control()
                                             Dim handle = host.Handle
                                             ready.Set()
                                             Application.Run()
                                         End Sub)
            loopThread.SetApartmentState(ApartmentState.STA)
            loopThread.IsBackground = True
            loopThread.Start()
            ready.WaitOne()
        End If
        host.Invoke(Sub()
                        Main.Show()
                        steps()
                    End Sub)
    End Sub

    ''' <summary>
    ''' From now on, closes each message box that opens with the given answer, and keeps its text.
    ''' </summary>
    Friend Function Answer(result As DialogResult) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal AndAlso f.GetType().Name = "MessageBoxForm" Then
                                           texts.Add(f.Text)
                                           f.DialogResult = result
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return texts
    End Function
End Module
