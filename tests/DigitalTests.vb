''' <summary>The digital input and output jobs, and the timed poll of the inputs.</summary>
Public Class DigitalTests

    <Fact>
    Public Sub SetAndClearShowAndSendTheLevel()
        OnWindow(
            Sub(f)
                Connected(f)
                ' Set and Clear each update the channel's box and send one Do command with the
                ' level.
                Click(f.btnDigitalOutput7Set)
                Assert.Equal("1", f.txtDigitalOutput7.Text)
                Click(f.btnDigitalOutput7Clear)
                Assert.Equal("0", f.txtDigitalOutput7.Text)
                Assert.Equal({"Do 7 1", "Do 7 0"}, Sent(f))
            End Sub)
    End Sub

    <Fact>
    Public Sub SetAllAndClearAllDoEveryChannel()
        OnWindow(
            Sub(f)
                Connected(f)
                Click(f.btnDigitalOutputSetAll)
                ' Assert.All checks all sixteen boxes by name, each against the level just set.
                Assert.All(Channels("txtDigitalOutput{0}"), Sub(name) Assert.Equal("1", Find(f, name).Text))
                Assert.Equal(Channels("Do {0} 1"), Sent(f))
                f.lstStatus.Items.Clear()
                Click(f.btnDigitalOutputClearAll)
                Assert.All(Channels("txtDigitalOutput{0}"), Sub(name) Assert.Equal("0", Find(f, name).Text))
                Assert.Equal(Channels("Do {0} 0"), Sent(f))
            End Sub)
    End Sub

    <Fact>
    Public Sub ReadShowsTheBoardsLevelInItsOwnBox()
        OnWindow(
            Sub(f)
                Connected(f)
                Click(f.btnDigitalOutput3Set)
                ' The read gives back the level just set on output 3, so the test relies on input
                ' n following output n.
                Click(f.btnDigitalInput3Read)
                Assert.Equal("1", f.txtDigitalInput3.Text)
                Click(f.btnDigitalOutput3Clear)
                Click(f.btnDigitalInput3Read)
                Assert.Equal("0", f.txtDigitalInput3.Text)
                Assert.Equal({"Do 3 1", "Di 3", "Do 3 0", "Di 3"}, Sent(f))
            End Sub)
    End Sub

    <Fact>
    Public Sub ReadAllReadsChannelsZeroToFifteenInOrderEachIntoItsOwnBox()
        OnWindow(
            Sub(f)
                Connected(f)
                ' ClearAll first, since the shared window may hold high outputs from earlier
                ' tests; only 2 and 9 are high during the read.
                Click(f.btnDigitalOutputClearAll)
                Click(f.btnDigitalOutput2Set)
                Click(f.btnDigitalOutput9Set)
                ' Clearing the log keeps the setup commands out of Sent, leaving only the sixteen
                ' reads.
                f.lstStatus.Items.Clear()
                Click(f.btnGetDigitalInputAll)
                Assert.Equal(Channels("Di {0}"), Sent(f))
                For n As Integer = 0 To 15
                    Assert.Equal(If(n = 2 OrElse n = 9, "1", "0"), Find(f, "txtDigitalInput" & n).Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub QueryDigitalInputsPollsAtTheIntervalUntilAborted()
        OnWindow(
            Sub(f)
                Connected(f)
                ' The box is read as the timer's interval in milliseconds, so 50 gives Interval
                ' 50.
                f.txtQueryDigitalInputsFrequency.Text = "50"
                Click(f.btnQueryDigitalInputs)
                Assert.Equal("Abort", f.btnQueryDigitalInputs.ButtonText)
                Assert.Equal(50, f.tmrQueryDigitalInputs.Interval)
            End Sub)
        Dim deadline As Date = Date.Now.AddSeconds(30)
        ' Each check marshals one read of the count to the window's thread, and timer ticks run
        ' between checks. The 30 second deadline stops a stuck poll; the assert below then fails.
        Do While OnWindow(Function(f) CInt(f.txtQueryDigitalInputsCount.Text)) < 3 AndAlso Date.Now < deadline
            Threading.Thread.Sleep(50)
        Loop
        ' This overload, unlike the Sub one, does not clear the log, so the "Di" line of every
        ' tick since Connected is still there to count.
        Dim count As String = OnWindow(
            Function(f)
                ' Stopping and counting in one step means no tick can run between them, so the
                ' count box and the number of "Di" sends must agree.
                Click(f.btnQueryDigitalInputs)
                Assert.Equal(CInt(f.txtQueryDigitalInputsCount.Text), Sent(f).Count(Function(c) c = "Di"))
                Return f.txtQueryDigitalInputsCount.Text
            End Function)
        Assert.True(CInt(count) >= 3)
        ' 300 ms covers six intervals; an unchanged count afterwards shows the timer really
        ' stopped.
        Threading.Thread.Sleep(300)
        OnWindow(
            Sub(f)
                Assert.Equal("Query Digital Inputs", f.btnQueryDigitalInputs.ButtonText)
                Assert.False(f.tmrQueryDigitalInputs.Enabled)
                Assert.Equal(count, f.txtQueryDigitalInputsCount.Text)
            End Sub)
    End Sub

End Class
