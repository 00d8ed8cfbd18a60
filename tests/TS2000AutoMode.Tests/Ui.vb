Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests' steps on one thread with a message loop, as the program runs its forms, and
''' answers the message boxes that a job ends with.
''' </summary>
Friend Module Ui
    Private host As Control
    Private answering As System.Windows.Forms.Timer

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
            ' The program's folder: My.Application.Info names the test runner's.
            TS_2000_AutoMode.gstrAppPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
            Dim ready As New ManualResetEvent(False)
            Dim failure As Exception = Nothing ' the display could not be opened: fail the tests rather than wait
            Dim loopThread As New Thread(Sub()
                                             Try
                                                 host = New Control()
                                                 Dim handle = host.Handle
                                             Catch ex As Exception
                                                 failure = ex
                                             End Try
                                             ready.Set()
                                             Application.Run()
                                         End Sub)
            loopThread.SetApartmentState(ApartmentState.STA)
            loopThread.IsBackground = True
            loopThread.Start()
            ready.WaitOne()
            If failure IsNot Nothing Then Throw failure
        End If
        host.Invoke(Sub()
                        answering?.Dispose()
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
    ''' Answers the dialogs that open next, in turn: a DialogResult closes a message box with that
    ''' result, an Action runs and then answers Yes, a path picks that file in a file dialog and
    ''' Nothing cancels it. The list gets each dialog's title.
    ''' </summary>
    Friend Function Answer(ParamArray answers As Object()) As List(Of String)
        Dim titles As New List(Of String)
        answering?.Dispose()
        answering = New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler answering.Tick,
            Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso titles.Count < answers.Length).ToArray()
                    Dim reply = answers(titles.Count)
                    titles.Add(dialog.Text)
                    If TypeOf reply Is String Then
                        dialog.Controls.OfType(Of ComboBox)().ElementAt(1).Text = CStr(reply)
                        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                    Else
                        If TypeOf reply Is Action Then CType(reply, Action)() : reply = DialogResult.Yes
                        dialog.DialogResult = If(reply Is Nothing, DialogResult.Cancel, CType(reply, DialogResult))
                    End If
                Next
            End Sub
        answering.Start()
        Return titles
    End Function
End Module
