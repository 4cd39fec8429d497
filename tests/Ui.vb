Imports System.Runtime.ExceptionServices

''' <summary>
''' Test helper. Runs test bodies on one thread with a message loop, as the program runs (its
''' default form instances belong to one thread); links the program to the device stand-in on a
''' pty pair with the launcher's DataReceived raiser; answers message and input boxes as a user would.
''' </summary>
Public Module Ui
    Public Device As ModbusDevice
    ''' <summary>The program's end of the pty pair.</summary>
    Public PortName As String
    ''' <summary>Texts of the message boxes answered, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The button the next message boxes are answered with.</summary>
    Public Answer As DialogResult = DialogResult.Yes
    Private pump As Control

    ''' <summary>The program's default form instances (My.Forms) of the UI thread.</summary>
    Friend ReadOnly Property Forms As WindowsApplication1.My.MyProject.MyForms
        Get
            Return WindowsApplication1.My.MyProject.Forms
        End Get
    End Property
    Private ReadOnly startLock As New Object()

    Private Sub Start()
        SyncLock startLock
            If pump IsNot Nothing Then Return
            ' The start script links the pty pair (stubs/start test).
            Dim folder As String = Environment.GetEnvironmentVariable("MODBUS_LINK")
            PortName = Path.Combine(folder, "program")
            Dim data As String = AppDomain.CurrentDomain.BaseDirectory
            Do Until File.Exists(Path.Combine(data, "stubs", "devices.txt"))
                data = Path.GetDirectoryName(data.TrimEnd("/"c))
            Loop
            Device = New ModbusDevice()
            Device.Load(Path.Combine(data, "stubs", "devices.txt"))
            Dim serve As New Thread(Sub() Device.Serve(folder & "/device"))
            serve.IsBackground = True
            serve.Start()
            Launcher.StartRaiser()

            Dim ready As New ManualResetEvent(False)
            Dim ui As New Thread(Sub()
                                     pump = New Control()
                                     pump.CreateControl()
                                     Dim watcher As New System.Windows.Forms.Timer With {.Interval = 50}
                                     AddHandler watcher.Tick, AddressOf AnswerMessageBoxes
                                     watcher.Start()
                                     ready.Set()
                                     Application.Run()
                                 End Sub)
            ui.SetApartmentState(ApartmentState.STA)
            ui.IsBackground = True
            ui.Start()
            ready.WaitOne()
            ' Forms and their fonts go with the UI thread before the runtime finalizes what is left
            ' (libgdiplus fonts finalized beside a live UI thread can crash the process at exit).
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                                pump.Invoke(New MethodInvoker(Sub()
                                                                                                  For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                                                                                      form.Dispose()
                                                                                                  Next
                                                                                                  Application.ExitThread()
                                                                                              End Sub))
                                                                ui.Join(5000)
                                                            End Sub
        End SyncLock
    End Sub

    ''' <summary>Runs body on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(ByVal body As Action)
        Start()
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEvent(False)
        pump.BeginInvoke(New MethodInvoker(Sub()
                                               Try
                                                   Messages.Clear()
                                                   Answer = DialogResult.Yes
                                                   ' The port as frmcomm's 打开串口 leaves it.
                                                   com_partname = PortName
                                                   com_baud = 9600
                                                   com_Parity = 0
                                                   com_databit = 8
                                                   com_stopbit = 1
                                                   body()
                                               Catch ex As Exception
                                                   failure = ExceptionDispatchInfo.Capture(ex)
                                               Finally
                                                   done.Set()
                                               End Try
                                           End Sub))
        If Not done.WaitOne(180000) Then Throw New TimeoutException("the UI thread did not finish")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Keeps the message loop going until condition holds; False after ms.</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal ms As Integer = 5000) As Boolean
        Dim clock As Stopwatch = Stopwatch.StartNew()
        Do Until condition()
            If clock.ElapsedMilliseconds > ms Then Return False
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Return True
    End Function

    ''' <summary>Keeps the message loop going for ms.</summary>
    Public Sub Idle(ByVal ms As Integer)
        WaitFor(Function() False, ms)
    End Sub

    ''' <summary>
    ''' Calls open, which shows a modal form, runs body inside that form's loop once it is shown,
    ''' then closes every form body left open and disposes the dialog. Returns it, or Nothing if none was shown.
    ''' </summary>
    Public Function Modal(ByVal open As Action, ByVal body As Action(Of Form)) As Form
        Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
        Dim shown As Form = Nothing
        Dim candidate As Form = Nothing
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' The newest form is taken when it is still the newest on the next tick with no message
                                   ' box open: a form's Load may show a message box and then another dialog.
                                   Dim found As Form = Nothing
                                   If Not Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType().Name = "MessageBoxForm") Then
                                       found = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso Not before.Contains(f))
                                   End If
                                   If found Is Nothing OrElse found IsNot candidate Then
                                       candidate = found
                                       Return
                                   End If
                                   shown = found
                                   timer.Stop()
                                   Try
                                       body(shown)
                                   Catch ex As Exception
                                       failure = ExceptionDispatchInfo.Capture(ex)
                                   End Try
                                   For Each form As Form In Application.OpenForms.Cast(Of Form)().Except(before).Reverse().ToArray()
                                       form.Close()
                                   Next
                               End Sub
        timer.Start()
        open()
        timer.Dispose()
        ' A closed dialog stays as My.Forms' instance; the next test gets a new one.
        If shown IsNot Nothing Then shown.Dispose()
        If failure IsNot Nothing Then failure.Throw()
        Return shown
    End Function

    ''' <summary>
    ''' Starts the program's main window once, as the program does: frmmain's Load shows the port
    ''' dialog, which is closed, and sets the user lock.
    ''' </summary>
    Public Sub StartProgram()
        If Forms.frmmain.Visible Then Return
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   If Not Forms.frmcomm.Visible Then Return
                                   timer.Stop()
                                   Forms.frmcomm.Close()
                               End Sub
        timer.Start()
        Forms.frmmain.Show()
        timer.Dispose()
        Assert.True(flay_clat_static)
    End Sub

    ''' <summary>
    ''' Searches first..last through frmcomm's own controls, as the port dialog does, until its
    ''' last message (搜索完毕 answered Yes, which closes it, or 没有搜索到). Returns frmcomm.
    ''' </summary>
    Public Function Search(ByVal first As Integer, ByVal last As Integer) As frmcomm
        StartProgram()
        Dim comm As frmcomm = Forms.frmcomm
        comm.Show()
        comm.LinkLabel_COM.Text = PortName
        comm.LinkLabel_bps.Text = "9600"
        comm.Label_databit.Text = "8"
        comm.Label_stopbit.Text = "1"
        com_parity_value = 0
        comm.TextBox1.Text = first.ToString()
        comm.TextBox2.Text = last.ToString()
        Answer = DialogResult.Yes
        Messages.Clear()
        comm.start_find.PerformClick()
        Assert.True(WaitFor(Function() Messages.Count > 0, 4000 + 500 * (last - first + 1)), "the search did not end")
        Return comm
    End Function

    ''' <summary>Searches one address and selects the module found in frmmain's list.</summary>
    Public Sub Find(ByVal address As Integer)
        Dim comm As frmcomm = Search(address, address)
        ' A reply read after the next address's tick (a loaded machine) ends a search with "not
        ' found": it is searched again once, as a user would.
        If Not comm.IsDisposed Then comm = Search(address, address)
        Assert.True(comm.IsDisposed, "the search did not end")
        Dim list As ListView = Forms.frmmain.ListView1
        Assert.Equal(address.ToString(), list.Items(0).Text)
        list.Items(0).Selected = True
    End Sub

    ''' <summary>
    ''' Answers the next InputBox with text (Nothing cancels it) on a tick of clock, or of a timer
    ''' of its own. Mono's InputBox is a plain Form with a TextBox and OK/Cancel as its accept and
    ''' cancel buttons.
    ''' </summary>
    Public Sub AnswerInputBox(ByVal text As String, Optional ByVal clock As System.Windows.Forms.Timer = Nothing)
        Dim own As Boolean = clock Is Nothing
        If own Then clock = New System.Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
        Dim answer As EventHandler = Nothing
        answer = Sub()
                     Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType() Is GetType(Form) AndAlso f.Visible)
                     If box Is Nothing Then Return
                     RemoveHandler clock.Tick, answer
                     If own Then clock.Dispose()
                     If text Is Nothing Then
                         DirectCast(box.CancelButton, Button).PerformClick()
                     Else
                         box.Controls.OfType(Of TextBox)().Single().Text = text
                         DirectCast(box.AcceptButton, Button).PerformClick()
                     End If
                 End Sub
        AddHandler clock.Tick, answer
    End Sub

    Private Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If form.GetType().Name = "MessageBoxForm" AndAlso form.Visible Then
                Messages.Add(CStr(form.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)))
                form.DialogResult = Answer
            End If
        Next
    End Sub
End Module
