''' <summary>The start, the connection, typed commands and the board's status queries.</summary>
Public Class BoardTests

    <Fact>
    Public Sub StartShowsTheTitleAndEveryListAtItsFirstEntry()
        OnWindow(
            Sub(f)
                Assert.Equal("GPIO Control", f.Text)
                Dim boxes As New List(Of ComboBox)
                ' Controls holds only direct children, so the walk recurses to reach lists inside
                ' containers.
                Dim walk As Action(Of Control) = Sub(c)
                                                     If TypeOf c Is ComboBox Then boxes.Add(CType(c, ComboBox))
                                                     For Each child As Control In c.Controls : walk(child) : Next
                                                 End Sub
                walk(f)
                Assert.Equal(16, boxes.Count)
                For Each box In boxes
                    ' The connection list starts at "USB Device 0", the three shutter lists at
                    ' "Close", and every other list at "None".
                    Dim first As String = If(box.Name = "cboConnectionMethod", "USB Device 0", If(box.Name.StartsWith("cboShutter"), "Close", "None"))
                    Assert.Equal(0, box.SelectedIndex)
                    Assert.Equal(first, box.Text)
                Next
            End Sub)
    End Sub

    ''' <summary>Disconnects where a board is connected, then clicks Connect with the entry chosen.</summary>
    Private Sub ConnectAnew(ByVal f As frmMain, ByVal entry As String)
        ' One button both connects and disconnects, so a connected board is dropped first and the
        ' next click is a Connect.
        If f.btnDeviceConnection.ButtonText = "Disconnect" Then Click(f.btnDeviceConnection)
        f.cboConnectionMethod.SelectedItem = entry
        ' Cleared here so the log holds only the connect steps compared afterwards.
        f.lstStatus.Items.Clear()
        Click(f.btnDeviceConnection)
    End Sub

    Private Function Steps(ByVal result As String) As IEnumerable(Of String)
        ' Each step name is padded with dots to 80 characters before the result, e.g. "Connect"
        ' gets 73 dots and then PASS or FAIL.
        Return {"Connect", "Reset", "Input purge", "Output purge"}.Select(Function(s) s.PadRight(80, "."c) & result)
    End Function

    <Fact>
    Public Sub ConnectAndDisconnectLogEachStepAndToggleTheButton()
        OnWindow(
            Sub(f)
                ConnectAnew(f, "USB Device 0")
                Assert.Equal(Steps("PASS"), Log(f))
                Assert.Equal("Disconnect", f.btnDeviceConnection.ButtonText)
                ' A connected button shows this first gradient color; disconnecting sets it back
                ' to white, as checked below.
                Assert.Equal(Color.FromArgb(255, 199, 255, 203), f.btnDeviceConnection.ButtonGradientColor1)

                f.lstStatus.Items.Clear()
                Click(f.btnDeviceConnection)
                Assert.Equal({"Disconnect".PadRight(80, "."c) & "PASS"}, Log(f))
                Assert.Equal("Connect", f.btnDeviceConnection.ButtonText)
                Assert.Equal(Color.White, f.btnDeviceConnection.ButtonGradientColor1)
            End Sub)
    End Sub

    <Fact>
    Public Sub ConnectOpensByDescriptionAndFailsWhereNoBoardAnswers()
        OnWindow(
            Sub(f)
                ' No board answers this entry, so all four steps log FAIL and the button stays at
                ' Connect.
                ConnectAnew(f, "USB Device 2")
                Assert.Equal(Steps("FAIL"), Log(f))
                Assert.Equal("Connect", f.btnDeviceConnection.ButtonText)

                ConnectAnew(f, "DLP-2232PB B")
                Assert.Equal(Steps("PASS"), Log(f))
                Assert.Equal("Disconnect", f.btnDeviceConnection.ButtonText)
                ' The window is one instance shared by every test, so the list is put back at its
                ' first entry, which the start test expects.
                f.cboConnectionMethod.SelectedIndex = 0
            End Sub)
    End Sub

    <Fact>
    Public Sub EnterSendsTheTypedCommandAndLogsTheReply()
        OnWindow(
            Sub(f)
                Connected(f)
                f.txtCommand.Text = "V?"
                ' Enter arrives through the protected OnKeyPress, reached by reflection. The 23
                ' bytes counted match the length of the response text.
                Raise(f.txtCommand, "OnKeyPress", New KeyPressEventArgs(ControlChars.Cr))
                Assert.Equal({"Sending string ""V?""", "  Received 23 byte(s)", "    Response = GPIO board stand-in 1.0"}, Log(f))

                f.lstStatus.Items.Clear()
                f.txtCommand.Text = ""
                Raise(f.txtCommand, "OnKeyPress", New KeyPressEventArgs(ControlChars.Cr))
                ' An empty command is refused with one log line and nothing is sent.
                Assert.Equal({"cannot send null command"}, Log(f))
            End Sub)
    End Sub

    <Fact>
    Public Sub GetI2CErrorStatusLogsFifty()
        OnWindow(
            Sub(f)
                Connected(f)
                Click(f.btnGetI2CErrorStatus)
                Assert.Equal({"Es"}, Sent(f))
                Assert.Equal("    Response = 50", Log(f).Last())
            End Sub)
    End Sub

    <Fact>
    Public Sub GetFirmwareVersionLogsTheBoardsVersion()
        OnWindow(
            Sub(f)
                ' This runs on the window's thread, so the default frmMain that clsGPIO writes to
                ' is the shown form, and its lines land in lstStatus.
                Dim board As New clsGPIO
                board.Open_USB_Device_By_Index(1)
                board.GetFirmwareVersion()
                board.Close_USB_Device()
                Assert.Equal({"Sending string ""V?""", "  Received 23 byte(s)", "    Response = GPIO board stand-in 1.0"}, Log(f))
            End Sub)
    End Sub

End Class
