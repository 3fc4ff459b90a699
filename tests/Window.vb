''' <summary>
''' Runs the program's window for the tests. frmMain's default instance belongs to the thread that
''' first asks for it, so one thread makes it, shows it (its Load runs), and carries every step.
''' </summary>
Friend Module Window

    Private form As frmMain
    Private ReadOnly shown As Threading.ManualResetEvent = Start()

    Private Function Start() As Threading.ManualResetEvent
        Dim ready As New Threading.ManualResetEvent(False)
        Dim thread As New Threading.Thread(
            Sub()
                form = GPIO_Control.My.MyProject.Forms.frmMain
                AddHandler form.Shown, Sub() ready.Set()
                Application.Run(form)
            End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        ' The window closes before the runner ends, so its thread is not aborted mid-paint.
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                            form.Invoke(Sub() form.Close())
                                                            thread.Join()
                                                        End Sub
        Return ready
    End Function

    ''' <summary>Runs a step on the window's thread, with the log cleared first.</summary>
    Friend Sub OnWindow(ByVal [step] As Action(Of frmMain))
        shown.WaitOne()
        form.Invoke(Sub()
                        form.lstStatus.Items.Clear()
                        [step](form)
                    End Sub)
    End Sub

    Friend Function OnWindow(Of T)(ByVal [step] As Func(Of frmMain, T)) As T
        shown.WaitOne()
        Return CType(form.Invoke(Function() [step](form)), T)
    End Function

    ''' <summary>Hands an event to the control as a mouse or key would.</summary>
    Friend Sub Raise(ByVal target As Control, ByVal handler As String, ByVal e As EventArgs)
        target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    Friend Sub Click(ByVal target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Presses the left button at the slider's left edge, drags it to x and releases it.</summary>
    Friend Sub Drag(ByVal slider As Control, ByVal x As Integer)
        Dim y As Integer = slider.Height \ 2
        Raise(slider, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, y, 0))
        Raise(slider, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, x, y, 0))
        Raise(slider, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    Friend Function Find(ByVal f As frmMain, ByVal name As String) As Control
        Return f.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Connects to USB Device 0 unless a board is connected already, then clears the log.</summary>
    Friend Sub Connected(ByVal f As frmMain)
        If f.btnDeviceConnection.ButtonText = "Connect" Then
            f.cboConnectionMethod.SelectedIndex = 0
            Click(f.btnDeviceConnection)
        End If
        f.lstStatus.Items.Clear()
    End Sub

    Friend Function Log(ByVal f As frmMain) As String()
        Return f.lstStatus.Items.Cast(Of Object)().Select(Function(item) item.ToString()).ToArray()
    End Function

    ''' <summary>The commands the log shows as sent, in order.</summary>
    Friend Function Sent(ByVal f As frmMain) As String()
        Const prefix As String = "Sending string """
        Return Log(f).Where(Function(line) line.StartsWith(prefix)).Select(Function(line) line.Substring(prefix.Length, line.Length - prefix.Length - 1)).ToArray()
    End Function

    Friend Function Channels(ByVal format As String) As String()
        Return Enumerable.Range(0, 16).Select(Function(n) String.Format(format, n)).ToArray()
    End Function

End Module
