Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms against the controller stand-in, started in-process on a free port.
''' </summary>
Public Module Bench

    ''' <summary>The stand-in with one of the shipped profiles, listening on a free port.</summary>
    Public Function StartBoard(ByVal profile As String) As BoardServer
        Dim server As New BoardServer(Board.Load(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "profiles", profile & ".txt")), 0)
        server.Start()
        Return server
    End Function

    ''' <summary>A component connected to the stand-in over TCP.</summary>
    Public Function Connect(ByVal port As Integer) As NCD.NCDComponent
        Dim ncd As New NCD.NCDComponent() With {.UsingComPort = False, .IPAddress = "127.0.0.1", .Port = port}
        ncd.SetTcpWritePace(0)
        ncd.OpenPort()
        Return ncd
    End Function

    ''' <summary>Runs the test's body on its own STA thread, as the program runs its forms.</summary>
    Public Sub OnUi(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Runs body on its own STA thread against the stand-in with profile, through a connection as
    ''' the main window hands it on to its panels, with the API flag set as the main window sets it
    ''' for these boards.
    ''' </summary>
    Public Sub OnBoard(ByVal profile As String, ByVal body As Action(Of Board, NCD.NCDComponent))
        Dim server = StartBoard(profile)
        Try
            OnUi(Sub()
                     frmBASE.APISupport = True
                     Dim ncd = Connect(server.Port)
                     body(server.Board, ncd)
                     ncd.ClosePort()
                 End Sub)
        Finally
            server.Stop()
        End Try
    End Sub

    ''' <summary>Lets the forms' timers and events run until done holds or ms have passed.</summary>
    Public Sub Pump(ByVal done As Func(Of Boolean), ByVal ms As Integer)
        Dim start = Environment.TickCount
        Do Until done() OrElse Environment.TickCount - start > ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' The main window, loaded against the stand-in at port as the program loads it after the
    ''' connection dialog. The Shared device flags a previous load set are cleared first.
    ''' </summary>
    Public Function OpenBase(ByVal port As Integer) As frmBASE
        frmBASE.FusionClassController = False
        frmBASE.TLEEExpansionModuleInstalled = False
        frmBASE.MirW = False
        frmBASE.AnySensorFocus = False
        frmBASE.Tunneling = True
        Dim main As New frmBASE()
        main.NcdComponent1.UsingComPort = False
        main.NcdComponent1.IPAddress = "127.0.0.1"
        main.NcdComponent1.Port = port
        main.NcdComponent1.OpenPort()
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>A panel of type T opened on the connection ncd, as the main window opens its panels.</summary>
    Public Function Open(Of T As {Form, New})(ByVal ncd As NCD.NCDComponent) As T
        Dim frm As New T()
        CallByName(frm, "NCDComponent1", CallType.Let, ncd)
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>Clicks a control as the user does, raising its Click event.</summary>
    Public Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs show, which opens a dialog of type T; once the dialog is up, runs look in it, then closes
    ''' it unless look has answered it. A failure in look is thrown when show returns.
    ''' </summary>
    Public Sub WithDialog(Of T As Form)(ByVal show As Action, ByVal look As Action(Of T))
        Dim failure As Exception = Nothing
        Dim poll As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler poll.Tick, Sub()
                                  Dim dialog = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Modal)
                                  If dialog Is Nothing Then Return
                                  poll.Stop()
                                  Try
                                      look(dialog)
                                  Catch ex As Exception
                                      failure = ex
                                  End Try
                                  If dialog.DialogResult = DialogResult.None Then dialog.Close()
                              End Sub
        poll.Start()
        show()
        poll.Dispose()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Public Function Items(ByVal main As frmBASE) As List(Of String)
        Return main.Commands.Items.Cast(Of Object).Select(Function(i) i.ToString).ToList()
    End Function
End Module
