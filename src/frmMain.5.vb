' Part of the main form that lets the user read 16 analog input channels and drive 16 analog
' output channels through the shared clsGP object. Read buttons pass a channel index from 0 to 15
' to clsGP.GetAnalogInput, either one channel at a time or all in a loop. Each output channel has
' a slider, a text box and a reset button that are kept in step by hand. Dragging a slider only
' updates its text box, and the end-of-scroll handler sends the converted value to the device once
' the drag stops, so hardware writes happen on release rather than on every step. Every handler
' catches its own exceptions and shows the message and stack trace in a message box instead of
' letting them escape the UI event.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' One handler serves all 16 read buttons and picks the channel by matching the sender's Name
    ''' against fixed strings. Renaming a button in the designer without updating its Case string
    ''' makes that button do nothing, and no error is shown. Any value returned by GetAnalogInput is
    ''' ignored here.
    ''' </summary>
    Private Sub btnGetAnalogInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnalogInput0Read.Click, btnAnalogInput1Read.Click, btnAnalogInput2Read.Click, btnAnalogInput3Read.Click, btnAnalogInput4Read.Click, btnAnalogInput5Read.Click, btnAnalogInput6Read.Click, btnAnalogInput7Read.Click, btnAnalogInput8Read.Click, btnAnalogInput9Read.Click, btnAnalogInput10Read.Click, btnAnalogInput11Read.Click, btnAnalogInput12Read.Click, btnAnalogInput13Read.Click, btnAnalogInput14Read.Click, btnAnalogInput15Read.Click
        Try
            ' The sender is implicitly converted to dragonGB.dragonGB. If a control of another
            ' type is ever wired to this handler, the conversion throws and the Catch block shows
            ' the error.
            Dim objButton As dragonGB.dragonGB = sender
            With objButton
                ' A Name matching no Case falls through the Select silently, so an unknown button
                ' is ignored rather than reported.
                Select Case .Name
                    Case "btnAnalogInput0Read"
                        clsGP.GetAnalogInput(0)
                    Case "btnAnalogInput1Read"
                        clsGP.GetAnalogInput(1)
                    Case "btnAnalogInput2Read"
                        clsGP.GetAnalogInput(2)
                    Case "btnAnalogInput3Read"
                        clsGP.GetAnalogInput(3)
                    Case "btnAnalogInput4Read"
                        clsGP.GetAnalogInput(4)
                    Case "btnAnalogInput5Read"
                        clsGP.GetAnalogInput(5)
                    Case "btnAnalogInput6Read"
                        clsGP.GetAnalogInput(6)
                    Case "btnAnalogInput7Read"
                        clsGP.GetAnalogInput(7)
                    Case "btnAnalogInput8Read"
                        clsGP.GetAnalogInput(8)
                    Case "btnAnalogInput9Read"
                        clsGP.GetAnalogInput(9)
                    Case "btnAnalogInput10Read"
                        clsGP.GetAnalogInput(10)
                    Case "btnAnalogInput11Read"
                        clsGP.GetAnalogInput(11)
                    Case "btnAnalogInput12Read"
                        clsGP.GetAnalogInput(12)
                    Case "btnAnalogInput13Read"
                        clsGP.GetAnalogInput(13)
                    Case "btnAnalogInput14Read"
                        clsGP.GetAnalogInput(14)
                    Case "btnAnalogInput15Read"
                        clsGP.GetAnalogInput(15)
                End Select
            End With
        Catch ex As Exception
            ' The message plus stack trace is shown so the user sees the failure, and the form
            ' keeps running after the dialog closes.
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Reads channels 0 through 15 in order with the same call the single-channel buttons use.
    ''' </summary>
    Private Sub btnGetAnalogInputAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetAnalogInputAll.Click
        Try
            Dim i As Integer
            ' The Try wraps the whole loop. An exception on channel i ends the loop, so channels
            ' after i are not read on that click. For example, a failure on channel 3 leaves
            ' channels 4 to 15 unread.
            For i = 0 To 15
                clsGP.GetAnalogInput(i)
            Next
        Catch ex As Exception
            ' This single dialog reports only the first failing channel, because the loop does not
            ' resume after it.
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Resets one output channel, chosen by the sender's Name as in the read handler. For each
    ''' channel it updates three things in the same order: slider, text box, then device. This keeps
    ''' the on-screen value matching what was sent.
    ''' </summary>
    Private Sub btnAnalogOutputReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnalogOutput0Reset.Click, btnAnalogOutput1Reset.Click, btnAnalogOutput2Reset.Click, btnAnalogOutput3Reset.Click, btnAnalogOutput4Reset.Click, btnAnalogOutput5Reset.Click, btnAnalogOutput6Reset.Click, btnAnalogOutput7Reset.Click, btnAnalogOutput8Reset.Click, btnAnalogOutput15Reset.Click, btnAnalogOutput14Reset.Click, btnAnalogOutput13Reset.Click, btnAnalogOutput12Reset.Click, btnAnalogOutput11Reset.Click, btnAnalogOutput10Reset.Click, btnAnalogOutput9Reset.Click
        Try
            Dim objButton As dragonGB.dragonGB = sender
            With objButton
                ' A Name with no matching Case changes nothing, either on the form or on the
                ' device.
                Select Case .Name
                    Case "btnAnalogOutput0Reset"
                        ' The slider is moved back to zero in code, so the text box is set
                        ' explicitly on the next line instead of relying on a scroll handler to
                        ' refresh it.
                        hsbAnalogOutput0.Value = 0
                        ' "0.000" matches the text the Scroll handlers produce for a zero slider
                        ' value with the "0.000" format.
                        txtAnalogOutput0.Text = "0.000"
                        ' The literal 0 is passed straight to SetAnalogOutput here, whereas the
                        ' EndScroll handlers pass the slider value through ConvertVoltage2DAC.
                        clsGP.SetAnalogOutput(0, 0)
                    Case "btnAnalogOutput1Reset"
                        hsbAnalogOutput1.Value = 0
                        txtAnalogOutput1.Text = "0.000"
                        clsGP.SetAnalogOutput(1, 0)
                    Case "btnAnalogOutput2Reset"
                        hsbAnalogOutput2.Value = 0
                        txtAnalogOutput2.Text = "0.000"
                        clsGP.SetAnalogOutput(2, 0)
                    Case "btnAnalogOutput3Reset"
                        hsbAnalogOutput3.Value = 0
                        txtAnalogOutput3.Text = "0.000"
                        clsGP.SetAnalogOutput(3, 0)
                    Case "btnAnalogOutput4Reset"
                        hsbAnalogOutput4.Value = 0
                        txtAnalogOutput4.Text = "0.000"
                        clsGP.SetAnalogOutput(4, 0)
                    Case "btnAnalogOutput5Reset"
                        hsbAnalogOutput5.Value = 0
                        txtAnalogOutput5.Text = "0.000"
                        clsGP.SetAnalogOutput(5, 0)
                    Case "btnAnalogOutput6Reset"
                        hsbAnalogOutput6.Value = 0
                        txtAnalogOutput6.Text = "0.000"
                        clsGP.SetAnalogOutput(6, 0)
                    Case "btnAnalogOutput7Reset"
                        hsbAnalogOutput7.Value = 0
                        txtAnalogOutput7.Text = "0.000"
                        clsGP.SetAnalogOutput(7, 0)
                    Case "btnAnalogOutput8Reset"
                        hsbAnalogOutput8.Value = 0
                        txtAnalogOutput8.Text = "0.000"
                        clsGP.SetAnalogOutput(8, 0)
                    Case "btnAnalogOutput9Reset"
                        hsbAnalogOutput9.Value = 0
                        txtAnalogOutput9.Text = "0.000"
                        clsGP.SetAnalogOutput(9, 0)
                    Case "btnAnalogOutput10Reset"
                        hsbAnalogOutput10.Value = 0
                        txtAnalogOutput10.Text = "0.000"
                        clsGP.SetAnalogOutput(10, 0)
                    Case "btnAnalogOutput11Reset"
                        hsbAnalogOutput11.Value = 0
                        txtAnalogOutput11.Text = "0.000"
                        clsGP.SetAnalogOutput(11, 0)
                    Case "btnAnalogOutput12Reset"
                        hsbAnalogOutput12.Value = 0
                        txtAnalogOutput12.Text = "0.000"
                        clsGP.SetAnalogOutput(12, 0)
                    Case "btnAnalogOutput13Reset"
                        hsbAnalogOutput13.Value = 0
                        txtAnalogOutput13.Text = "0.000"
                        clsGP.SetAnalogOutput(13, 0)
                    Case "btnAnalogOutput14Reset"
                        hsbAnalogOutput14.Value = 0
                        txtAnalogOutput14.Text = "0.000"
                        clsGP.SetAnalogOutput(14, 0)
                    Case "btnAnalogOutput15Reset"
                        hsbAnalogOutput15.Value = 0
                        txtAnalogOutput15.Text = "0.000"
                        clsGP.SetAnalogOutput(15, 0)
                End Select
            End With
        Catch ex As Exception
            ' On failure the slider and text may already show zero while the device write did not
            ' complete, since the UI is updated before SetAnalogOutput.
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Zeros all 16 outputs in channel order, doing the same three steps per channel as the single
    ''' reset handler.
    ''' </summary>
    Private Sub btnAnaologOutputResetAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnaologOutputResetAll.Click
        Try
            ' The steps run in sequence inside one Try. If any SetAnalogOutput call throws, later
            ' channels keep their old slider, text and device values. For example, a failure on
            ' channel 5 leaves channels 6 to 15 untouched.
            hsbAnalogOutput0.Value = 0
            txtAnalogOutput0.Text = "0.000"
            clsGP.SetAnalogOutput(0, 0)
            hsbAnalogOutput1.Value = 0
            txtAnalogOutput1.Text = "0.000"
            clsGP.SetAnalogOutput(1, 0)
            hsbAnalogOutput2.Value = 0
            txtAnalogOutput2.Text = "0.000"
            clsGP.SetAnalogOutput(2, 0)
            hsbAnalogOutput3.Value = 0
            txtAnalogOutput3.Text = "0.000"
            clsGP.SetAnalogOutput(3, 0)
            hsbAnalogOutput4.Value = 0
            txtAnalogOutput4.Text = "0.000"
            clsGP.SetAnalogOutput(4, 0)
            hsbAnalogOutput5.Value = 0
            txtAnalogOutput5.Text = "0.000"
            clsGP.SetAnalogOutput(5, 0)
            hsbAnalogOutput6.Value = 0
            txtAnalogOutput6.Text = "0.000"
            clsGP.SetAnalogOutput(6, 0)
            hsbAnalogOutput7.Value = 0
            txtAnalogOutput7.Text = "0.000"
            clsGP.SetAnalogOutput(7, 0)
            hsbAnalogOutput8.Value = 0
            txtAnalogOutput8.Text = "0.000"
            clsGP.SetAnalogOutput(8, 0)
            hsbAnalogOutput9.Value = 0
            txtAnalogOutput9.Text = "0.000"
            clsGP.SetAnalogOutput(9, 0)
            hsbAnalogOutput10.Value = 0
            txtAnalogOutput10.Text = "0.000"
            clsGP.SetAnalogOutput(10, 0)
            hsbAnalogOutput11.Value = 0
            txtAnalogOutput11.Text = "0.000"
            clsGP.SetAnalogOutput(11, 0)
            hsbAnalogOutput12.Value = 0
            txtAnalogOutput12.Text = "0.000"
            clsGP.SetAnalogOutput(12, 0)
            hsbAnalogOutput13.Value = 0
            txtAnalogOutput13.Text = "0.000"
            clsGP.SetAnalogOutput(13, 0)
            hsbAnalogOutput14.Value = 0
            txtAnalogOutput14.Text = "0.000"
            clsGP.SetAnalogOutput(14, 0)
            hsbAnalogOutput15.Value = 0
            txtAnalogOutput15.Text = "0.000"
            ' Channel 15 is the last write, so reaching the End Try without an exception means
            ' every channel was zeroed on the form and sent to the device.
            clsGP.SetAnalogOutput(15, 0)
        Catch ex As Exception
            ' A single dialog reports the first failure, and the channels after it are left as
            ' they were.
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

#Region "Scroll to Analog Output bar"

    ''' <summary>
    ''' While the slider is dragged, only the text box is refreshed; nothing is sent to the device
    ''' until the matching EndScroll handler runs.
    ''' </summary>
    Private Sub hsbAnalogOutput0_Scroll() Handles hsbAnalogOutput0.Scroll
        Try
            ' Format with "0.000" always gives three decimal places. A slider value of 3 shows as
            ' "3.000", and 2.5 shows as "2.500".
            txtAnalogOutput0.Text = Format(hsbAnalogOutput0.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as channel 0: the text follows the slider during the drag, and the device is
    ''' not touched.
    ''' </summary>
    Private Sub hsbAnalogOutput1_Scroll() Handles hsbAnalogOutput1.Scroll
        Try
            txtAnalogOutput1.Text = Format(hsbAnalogOutput1.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput2_Scroll() Handles hsbAnalogOutput2.Scroll
        Try
            txtAnalogOutput2.Text = Format(hsbAnalogOutput2.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput3_Scroll() Handles hsbAnalogOutput3.Scroll
        Try
            txtAnalogOutput3.Text = Format(hsbAnalogOutput3.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Each per-channel Scroll handler differs only in which slider and text box it names, so a
    ''' copied handler must have both references changed together.
    ''' </summary>
    Private Sub hsbAnalogOutput4_Scroll() Handles hsbAnalogOutput4.Scroll
        Try
            txtAnalogOutput4.Text = Format(hsbAnalogOutput4.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput5_Scroll() Handles hsbAnalogOutput5.Scroll
        Try
            txtAnalogOutput5.Text = Format(hsbAnalogOutput5.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput6_Scroll() Handles hsbAnalogOutput6.Scroll
        Try
            txtAnalogOutput6.Text = Format(hsbAnalogOutput6.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput7_Scroll() Handles hsbAnalogOutput7.Scroll
        Try
            txtAnalogOutput7.Text = Format(hsbAnalogOutput7.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Channel 8 text mirror, formatted with the same three-decimal pattern the reset handlers
    ''' write as "0.000".
    ''' </summary>
    Private Sub hsbAnalogOutput8_Scroll() Handles hsbAnalogOutput8.Scroll
        Try
            txtAnalogOutput8.Text = Format(hsbAnalogOutput8.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput9_Scroll() Handles hsbAnalogOutput9.Scroll
        Try
            txtAnalogOutput9.Text = Format(hsbAnalogOutput9.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput10_Scroll() Handles hsbAnalogOutput10.Scroll
        Try
            txtAnalogOutput10.Text = Format(hsbAnalogOutput10.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput11_Scroll() Handles hsbAnalogOutput11.Scroll
        Try
            txtAnalogOutput11.Text = Format(hsbAnalogOutput11.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput12_Scroll() Handles hsbAnalogOutput12.Scroll
        Try
            txtAnalogOutput12.Text = Format(hsbAnalogOutput12.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput13_Scroll() Handles hsbAnalogOutput13.Scroll
        Try
            txtAnalogOutput13.Text = Format(hsbAnalogOutput13.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput14_Scroll() Handles hsbAnalogOutput14.Scroll
        Try
            txtAnalogOutput14.Text = Format(hsbAnalogOutput14.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Last Scroll handler, for channel 15. Its text box is also set to "0.000" by the reset
    ''' handlers when the slider is zeroed.
    ''' </summary>
    Private Sub hsbAnalogOutput15_Scroll() Handles hsbAnalogOutput15.Scroll
        Try
            txtAnalogOutput15.Text = Format(hsbAnalogOutput15.Value, "0.000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

#End Region

#Region "End Scroll to Analog Output bar"

    ''' <summary>
    ''' Runs once the slider is released. It converts the slider's final value with
    ''' ConvertVoltage2DAC and writes the result to output channel 0. The text box already shows
    ''' that value from the Scroll handler.
    ''' </summary>
    Private Sub hsbAnalogOutput0_EndScroll() Handles hsbAnalogOutput0.EndScroll
        Try
            ' The conversion runs before SetAnalogOutput, so an exception from ConvertVoltage2DAC
            ' means no write is made and the text box shows a value the device did not receive.
            clsGP.SetAnalogOutput(0, ConvertVoltage2DAC(hsbAnalogOutput0.Value))
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Writes channel 1 when its slider is released, using the same conversion as channel 0.
    ''' </summary>
    Private Sub hsbAnalogOutput1_EndScroll() Handles hsbAnalogOutput1.EndScroll
        Try
            clsGP.SetAnalogOutput(1, ConvertVoltage2DAC(hsbAnalogOutput1.Value))
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput2_EndScroll() Handles hsbAnalogOutput2.EndScroll
        Try
            clsGP.SetAnalogOutput(2, ConvertVoltage2DAC(hsbAnalogOutput2.Value))
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput3_EndScroll() Handles hsbAnalogOutput3.EndScroll
        Try
            clsGP.SetAnalogOutput(3, ConvertVoltage2DAC(hsbAnalogOutput3.Value))
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' The channel index passed to SetAnalogOutput must match the slider it reads. A copied handler
    ''' with only one of the two changed would drive the wrong output.
    ''' </summary>
    Private Sub hsbAnalogOutput4_EndScroll() Handles hsbAnalogOutput4.EndScroll
        Try
            clsGP.SetAnalogOutput(4, ConvertVoltage2DAC(hsbAnalogOutput4.Value))
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput5_EndScroll() Handles hsbAnalogOutput5.EndScroll
        Try
            clsGP.SetAnalogOutput(5, ConvertVoltage2DAC(hsbAnalogOutput5.Value))
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput6_EndScroll() Handles hsbAnalogOutput6.EndScroll
        Try
            clsGP.SetAnalogOutput(6, ConvertVoltage2DAC(hsbAnalogOutput6.Value))
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput7_EndScroll() Handles hsbAnalogOutput7.EndScroll
        Try
            clsGP.SetAnalogOutput(7, ConvertVoltage2DAC(hsbAnalogOutput7.Value))
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Channel 8 release handler. The value sent is the converted slider value, unlike the reset
    ''' handlers, which send 0 directly.
    ''' </summary>
    Private Sub hsbAnalogOutput8_EndScroll() Handles hsbAnalogOutput8.EndScroll
        Try
            clsGP.SetAnalogOutput(8, ConvertVoltage2DAC(hsbAnalogOutput8.Value))
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput9_EndScroll() Handles hsbAnalogOutput9.EndScroll
        Try
            clsGP.SetAnalogOutput(9, ConvertVoltage2DAC(hsbAnalogOutput9.Value))
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub hsbAnalogOutput10_EndScroll() Handles hsbAnalogOutput10.EndScroll
        Try
            clsGP.SetAnalogOutput(10, ConvertVoltage2DAC(hsbAnalogOutput10.Value))
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Channel 11 release handler, following the same read, convert and write sequence as the
    ''' others in this region.
    ''' </summary>
    Private Sub hsbAnalogOutput11_EndScroll() Handles hsbAnalogOutput11.EndScroll
        Try
            clsGP.SetAnalogOutput(11, ConvertVoltage2DAC(hsbAnalogOutput11.Value))
        Catch ex As Exception
            ' As elsewhere, a failed conversion or write is shown in a dialog and the slider stays
            ' where the user left it.
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

#End Region


End Class
