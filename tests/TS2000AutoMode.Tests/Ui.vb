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

    ''' <summary>
    ''' Runs steps on the UI thread, with frmMain shown (and so loaded) and set to the radio's port.
    ''' </summary>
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
                        Main.cboComPort.Text = "COM1"
                        Main.cboBaud.Text = "9600"
                        steps()
                    End Sub)
    End Sub

    ''' <summary>frmMain's control of that name, or Nothing.</summary>
    Friend Function Field(name As String) As Control
        Return Main.Controls.Find(name, True).SingleOrDefault()
    End Function

    ''' <summary>Clicks a button of frmMain as a user does: its page selected first.</summary>
    Friend Sub Click(buttonName As String)
        Dim button = CType(Field(buttonName), Button)
        Main.tabControlAutoMode.SelectedTab = CType(button.Parent, TabPage)
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Closes the next message box that opens with the given answer; the list gets its title.
    ''' </summary>
    Friend Function Answer(result As DialogResult) As List(Of String)
        Dim titles As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.GetType().Name = "MessageBoxForm").ToArray()
                                       titles.Add(box.Text)
                                       box.DialogResult = result
                                       timer.Dispose()
                                   Next
                               End Sub
        timer.Start()
        Return titles
    End Function
End Module
