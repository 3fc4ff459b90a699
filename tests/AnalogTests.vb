''' <summary>The analog input and output jobs.</summary>
Public Class AnalogTests

    <Fact>
    Public Sub ReadSendsItsOwnChannelAndLogsTheReply()
        OnWindow(
            Sub(f)
                Connected(f)
                ' Channel 5's button sends only its own "Ad 5". Sent keeps just the "Sending
                ' string" lines, so the reply is checked apart, as the log's last line.
                Click(f.btnAnalogInput5Read)
                Assert.Equal({"Ad 5"}, Sent(f))
                Assert.Equal("    Response = 0", Log(f).Last())
            End Sub)
    End Sub

    <Fact>
    Public Sub ReadAllReadsChannelsZeroToFifteenInOrder()
        OnWindow(
            Sub(f)
                Connected(f)
                Click(f.btnGetAnalogInputAll)
                ' Channels fills the format for 0 to 15 in order, so comparing arrays also checks
                ' that the reads go out in channel order.
                Assert.Equal(Channels("Ad {0}"), Sent(f))
            End Sub)
    End Sub

    <Fact>
    Public Sub DraggingShowsTheVoltageAndReleasingSendsItsDacValue()
        OnWindow(
            Sub(f)
                Connected(f)
                ' Drag presses at x 0, moves to x and releases there. The test expects half the
                ' width to show 2.500 and the full width 5.000.
                Drag(f.hsbAnalogOutput0, f.hsbAnalogOutput0.Width \ 2)
                Assert.Equal("2.500", f.txtAnalogOutput0.Text)
                Drag(f.hsbAnalogOutput15, f.hsbAnalogOutput15.Width)
                Assert.Equal("5.000", f.txtAnalogOutput15.Text)
                ' Each drag raises Scroll twice and EndScroll once, yet one Da command per drag is
                ' expected: 2048 for half the range and 4095 for all of it.
                Assert.Equal({"Da 0 2048", "Da 15 4095"}, Sent(f))
            End Sub)
    End Sub

    <Fact>
    Public Sub ResetZeroesOneChannel()
        OnWindow(
            Sub(f)
                Connected(f)
                Drag(f.hsbAnalogOutput3, f.hsbAnalogOutput3.Width)
                ' Clearing the log drops the drag's own Da command, so Sent holds only what the
                ' reset sends.
                f.lstStatus.Items.Clear()
                Click(f.btnAnalogOutput3Reset)
                ' Setting Value in code raises no slider event, so "Da 3 0" comes from the reset
                ' itself, not from an EndScroll.
                Assert.Equal(0.0, f.hsbAnalogOutput3.Value)
                Assert.Equal("0.000", f.txtAnalogOutput3.Text)
                Assert.Equal({"Da 3 0"}, Sent(f))
            End Sub)
    End Sub

    <Fact>
    Public Sub ResetAllZeroesEverySlider()
        OnWindow(
            Sub(f)
                Connected(f)
                ' Moving channel 9 first gives the reset a nonzero slider to undo. The expected
                ' sends still cover all sixteen channels, not only the one moved.
                Drag(f.hsbAnalogOutput9, f.hsbAnalogOutput9.Width)
                f.lstStatus.Items.Clear()
                Click(f.btnAnaologOutputResetAll)
                Assert.Equal(Channels("Da {0} 0"), Sent(f))
                For n = 0 To 15
                    ' Find searches nested controls too, and Single fails if the name is missing
                    ' or found twice.
                    Assert.Equal(0.0, CType(Find(f, "hsbAnalogOutput" & n), dragonHSB.dragonHSB).Value)
                    Assert.Equal("0.000", Find(f, "txtAnalogOutput" & n).Text)
                Next
            End Sub)
    End Sub

End Class
