Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program through its own entry point and drives its screens as a user's clicks do.
''' </summary>
Friend Module Program

    Private ReadOnly wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)

    ''' <summary>
    ''' Runs the program on a thread of its own and, once its main menu is up, the steps. Returns
    ''' whether the program ended by itself within a moment of the steps; if not, it is ended here.
    ''' </summary>
    Function RunProgram(ByVal steps As Action) As Boolean
        Dim failure As Exception = Nothing
        Dim ended As Boolean = True
        Dim ui As New Thread(
            Sub()
                Dim start As New System.Windows.Forms.Timer With {.Interval = 100}
                Dim check As New System.Windows.Forms.Timer With {.Interval = 300}
                AddHandler start.Tick,
                    Sub()
                        start.Stop()
                        Try
                            steps()
                        Catch ex As Exception
                            failure = ex
                        End Try
                        check.Start()
                    End Sub
                AddHandler check.Tick,
                    Sub()
                        check.Stop()
                        ended = False
                        Application.Exit()
                    End Sub
                start.Start()
                GetType(_2.Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
            End Sub)
        ui.IsBackground = True
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Assert.True(ui.Join(30000), "the program did not stop")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
        Return ended
    End Function

    ''' <summary>The one open screen of type T.</summary>
    Function Screen(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' Opens a screen from the menu. The bonus screen keeps its picks from an earlier visit, so
    ''' they are cleared first.
    ''' </summary>
    Function Open(ByVal menuIcon As Integer) As Form
        If menuIcon = 5 Then Array.Clear(_2.Form40.cr, 0, 10)
        Click(Screen(Of _2.Form1)(), menuIcon)
        Return Application.OpenForms(0)
    End Function

    ''' <summary>The screen closed, and the one screen open now is of type opens.</summary>
    Sub AssertMovedOn(ByVal from As Form, ByVal opens As Type)
        Assert.True(from.IsDisposed)
        Assert.IsType(opens, Application.OpenForms.Cast(Of Form)().Single())
    End Sub

    Function Flash(ByVal f As Form, ByVal n As Integer) As Control
        Return f.Controls.Find("AxShockwaveFlash" & n, True)(0)
    End Function

    ''' <summary>Presses and releases the left button on a control, as X hands it a click.</summary>
    Sub Click(ByVal c As Control)
        Dim at As New IntPtr(&HA000A)
        wndProc.Invoke(c, New Object() {Message.Create(c.Handle, &H201, New IntPtr(1), at)})
        If Not c.IsDisposed Then wndProc.Invoke(c, New Object() {Message.Create(c.Handle, &H202, IntPtr.Zero, at)})
    End Sub

    Sub Click(ByVal f As Form, ByVal n As Integer)
        Click(Flash(f, n))
    End Sub
End Module
