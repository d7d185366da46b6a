Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one thread with its own message loop, as the program does, so
''' that their timers tick while a test waits.
''' </summary>
Friend Module UI
    Private Marshal As Control

    Private Sub Start()
        If Marshal IsNot Nothing Then Return
        Dim ready As New ManualResetEvent(False)
        Dim loopThread As New Thread(Sub()
                                         Marshal = New Control()
                                         Marshal.CreateControl()
                                         Dim handle As IntPtr = Marshal.Handle
                                         ready.Set()
                                         Application.Run()
                                     End Sub)
        loopThread.IsBackground = True
        loopThread.SetApartmentState(ApartmentState.STA)
        loopThread.Start()
        ready.WaitOne()
    End Sub

    Function Run(Of T)(ByVal work As Func(Of T)) As T
        Start()
        Return CType(Marshal.Invoke(work), T)
    End Function

    Sub Run(ByVal work As Action)
        Start()
        Marshal.Invoke(work)
    End Sub

    ''' <summary>Calls a form's event handler by name, with the given sender.</summary>
    Sub Handle(ByVal target As Object, ByVal handlerName As String, Optional ByVal sender As Object = Nothing)
        Run(Sub() target.GetType().GetMethod(handlerName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(target, New Object() {sender, EventArgs.Empty}))
    End Sub

    ''' <summary>Clicks a control as a person does: its Click event goes to whatever is joined to it.</summary>
    Sub Click(ByVal target As Control)
        Run(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {EventArgs.Empty}))
    End Sub

    ''' <summary>
    ''' Runs work on the form thread and answers each message box it opens with answer; returns
    ''' the boxes' texts.
    ''' </summary>
    Function Answering(ByVal answer As DialogResult, ByVal work As Action) As List(Of String)
        Dim texts As New List(Of String)
        Run(Sub()
                Dim clock As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler clock.Tick, Sub()
                                           For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                               If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible AndAlso box.DialogResult = DialogResult.None Then
                                                   texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                                                   box.DialogResult = answer
                                               End If
                                           Next
                                       End Sub
                clock.Start()
                Try
                    work()
                Finally
                    clock.Dispose()
                End Try
            End Sub)
        Return texts
    End Function

    ''' <summary>Waits, with the form thread running, until condition holds on it.</summary>
    Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 30)
        Dim deadline As DateTime = DateTime.Now.AddSeconds(seconds)
        Do Until Run(condition)
            If DateTime.Now > deadline Then Throw New TimeoutException("The program never reached the state the test waits for.")
            Thread.Sleep(200)
        Loop
    End Sub
End Module
