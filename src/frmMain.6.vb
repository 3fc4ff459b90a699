' Handles clicks, scroll ends and list selections on the analog output, digital I/O, pulse
' generator, debugging and MBS tab pages, and turns each into a call on clsGP with a channel
' number and a value. Every handler wraps its work in Try and shows any exception's message and
' stack trace in a message box, so nothing escapes the event. The digital input handlers share
' strDigitalInputSelect, which is set to a read button's name before each input read. The output
' handlers keep the txtDigitalOutput boxes showing the level last sent. Source lists forward their
' selection only while blnReady is True, and call AvertControlFocus whether or not anything was
' sent.
Imports System.Math

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region "Event Handlers - Analog I/O Tab Page - Analog Outputs"

    ''' <summary>
    ''' Fires once when the user lets go of the scroll bar, not on every step of a drag, so each
    ''' gesture gives one write to analog output 12. The handler takes no parameters, which Visual
    ''' Basic accepts for a Handles clause by relaxing the delegate signature.
    ''' </summary>
    Private Sub hsbAnalogOutput12_EndScroll() Handles hsbAnalogOutput12.EndScroll
        Try
            ' The scroll bar position is converted by ConvertVoltage2DAC before it is sent, so the
            ' value clsGP receives is the converted value, not the raw position.
            clsGP.SetAnalogOutput(12, ConvertVoltage2DAC(hsbAnalogOutput12.Value))

        Catch ex As Exception
            ' A failed conversion or write is only reported here. The scroll bar keeps its new
            ' position whether or not the output changed.
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the channel 12 handler, but for scroll bar and analog output 13.
    ''' </summary>
    Private Sub hsbAnalogOutput13_EndScroll() Handles hsbAnalogOutput13.EndScroll
        Try
            clsGP.SetAnalogOutput(13, ConvertVoltage2DAC(hsbAnalogOutput13.Value))

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the channel 12 handler, but for scroll bar and analog output 14.
    ''' </summary>
    Private Sub hsbAnalogOutput14_EndScroll() Handles hsbAnalogOutput14.EndScroll
        Try
            clsGP.SetAnalogOutput(14, ConvertVoltage2DAC(hsbAnalogOutput14.Value))

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the channel 12 handler, but for scroll bar and analog output 15.
    ''' </summary>
    Private Sub hsbAnalogOutput15_EndScroll() Handles hsbAnalogOutput15.EndScroll
        Try
            clsGP.SetAnalogOutput(15, ConvertVoltage2DAC(hsbAnalogOutput15.Value))

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

#End Region 'Event Handlers - Analog I/O Tab Page - Analog Outputs

#Region "Event Handlers - Digital I/O Tab Page"

    ''' <summary>
    ''' One handler serves all sixteen per-channel read buttons. It finds the channel from the
    ''' button's name, not from a separate index, so a renamed button would no longer match any
    ''' Case.
    ''' </summary>
    Private Sub btnGetDigitalInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
      btnDigitalInput0Read.Click, btnDigitalInput1Read.Click, btnDigitalInput2Read.Click, btnDigitalInput3Read.Click, _
      btnDigitalInput4Read.Click, btnDigitalInput5Read.Click, btnDigitalInput6Read.Click, btnDigitalInput7Read.Click, _
      btnDigitalInput8Read.Click, btnDigitalInput9Read.Click, btnDigitalInput10Read.Click, btnDigitalInput11Read.Click, _
      btnDigitalInput12Read.Click, btnDigitalInput13Read.Click, btnDigitalInput14Read.Click, btnDigitalInput15Read.Click

        Try
            ' If the sender is not a dragonGB.dragonGB, CType throws InvalidCastException, which
            ' the Catch below reports. No read is issued in that case.
            Dim MyButton As dragonGB.dragonGB = CType(sender, dragonGB.dragonGB)

            ' The button name is stored before the read is issued, in the same "btnDigitalInput" &
            ' n & "Read" form that btnGetDigitalInputAll builds. For example, channel 5 stores
            ' "btnDigitalInput5Read".
            strDigitalInputSelect = MyButton.Name

            ' A name with no matching Case falls through with no read. strDigitalInputSelect has
            ' still been updated by then.
            Select Case MyButton.Name

                Case "btnDigitalInput0Read" : clsGP.GetDigitalInput(0)
                Case "btnDigitalInput1Read" : clsGP.GetDigitalInput(1)
                Case "btnDigitalInput2Read" : clsGP.GetDigitalInput(2)
                Case "btnDigitalInput3Read" : clsGP.GetDigitalInput(3)
                Case "btnDigitalInput4Read" : clsGP.GetDigitalInput(4)
                Case "btnDigitalInput5Read" : clsGP.GetDigitalInput(5)
                Case "btnDigitalInput6Read" : clsGP.GetDigitalInput(6)
                Case "btnDigitalInput7Read" : clsGP.GetDigitalInput(7)
                Case "btnDigitalInput8Read" : clsGP.GetDigitalInput(8)
                Case "btnDigitalInput9Read" : clsGP.GetDigitalInput(9)
                Case "btnDigitalInput10Read" : clsGP.GetDigitalInput(10)
                Case "btnDigitalInput11Read" : clsGP.GetDigitalInput(11)
                Case "btnDigitalInput12Read" : clsGP.GetDigitalInput(12)
                Case "btnDigitalInput13Read" : clsGP.GetDigitalInput(13)
                Case "btnDigitalInput14Read" : clsGP.GetDigitalInput(14)
                Case "btnDigitalInput15Read" : clsGP.GetDigitalInput(15)

            End Select

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' Reads every digital input in one click by doing, in a loop, what each per-channel read
    ''' button does.
    ''' </summary>
    Private Sub btnGetDigitalInputAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetDigitalInputAll.Click
        Try
            Dim n As Integer
            ' Channels 0 to 15 are read in order, each into its own box through
            ' strDigitalInputSelect. An exception on one channel stops the later reads.
            For n = 0 To 15
                ' Building the name here means strDigitalInputSelect holds the same value a click
                ' on that channel's button would store. For n = 12 it holds
                ' "btnDigitalInput12Read".
                strDigitalInputSelect = "btnDigitalInput" & n & "Read"
                clsGP.GetDigitalInput(n)
            Next

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' One handler serves all sixteen Clear buttons. Each Case writes "0" into the channel's text
    ''' box and then sends level 0 to the same channel number.
    ''' </summary>
    Private Sub btnDigitalOutputClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
     btnDigitalOutput0Clear.Click, btnDigitalOutput1Clear.Click, btnDigitalOutput2Clear.Click, btnDigitalOutput3Clear.Click, _
     btnDigitalOutput4Clear.Click, btnDigitalOutput5Clear.Click, btnDigitalOutput6Clear.Click, btnDigitalOutput7Clear.Click, _
     btnDigitalOutput8Clear.Click, btnDigitalOutput9Clear.Click, btnDigitalOutput10Clear.Click, btnDigitalOutput11Clear.Click, _
     btnDigitalOutput12Clear.Click, btnDigitalOutput13Clear.Click, btnDigitalOutput14Clear.Click, btnDigitalOutput15Clear.Click

        Try
            Dim MyButton As dragonGB.dragonGB = CType(sender, dragonGB.dragonGB)

            ' Matching is by exact button name. For example, "btnDigitalOutput3Clear" clears box 3
            ' and output 3, and a name with no Case does nothing.
            Select Case MyButton.Name

                Case "btnDigitalOutput0Clear"
                    ' The box is written before the hardware call. If SetDigitalOutput throws, the
                    ' box already shows 0 when the message box appears.
                    txtDigitalOutput0.Text = "0"
                    clsGP.SetDigitalOutput(0, 0)
                Case "btnDigitalOutput1Clear"
                    txtDigitalOutput1.Text = "0"
                    clsGP.SetDigitalOutput(1, 0)
                Case "btnDigitalOutput2Clear"
                    txtDigitalOutput2.Text = "0"
                    clsGP.SetDigitalOutput(2, 0)
                Case "btnDigitalOutput3Clear"
                    txtDigitalOutput3.Text = "0"
                    clsGP.SetDigitalOutput(3, 0)
                Case "btnDigitalOutput4Clear"
                    txtDigitalOutput4.Text = "0"
                    clsGP.SetDigitalOutput(4, 0)
                Case "btnDigitalOutput5Clear"
                    txtDigitalOutput5.Text = "0"
                    clsGP.SetDigitalOutput(5, 0)
                Case "btnDigitalOutput6Clear"
                    txtDigitalOutput6.Text = "0"
                    clsGP.SetDigitalOutput(6, 0)
                Case "btnDigitalOutput7Clear"
                    txtDigitalOutput7.Text = "0"
                    clsGP.SetDigitalOutput(7, 0)
                Case "btnDigitalOutput8Clear"
                    txtDigitalOutput8.Text = "0"
                    clsGP.SetDigitalOutput(8, 0)
                Case "btnDigitalOutput9Clear"
                    txtDigitalOutput9.Text = "0"
                    clsGP.SetDigitalOutput(9, 0)
                Case "btnDigitalOutput10Clear"
                    txtDigitalOutput10.Text = "0"
                    clsGP.SetDigitalOutput(10, 0)
                Case "btnDigitalOutput11Clear"
                    txtDigitalOutput11.Text = "0"
                    clsGP.SetDigitalOutput(11, 0)
                Case "btnDigitalOutput12Clear"
                    txtDigitalOutput12.Text = "0"
                    clsGP.SetDigitalOutput(12, 0)
                Case "btnDigitalOutput13Clear"
                    txtDigitalOutput13.Text = "0"
                    clsGP.SetDigitalOutput(13, 0)
                Case "btnDigitalOutput14Clear"
                    txtDigitalOutput14.Text = "0"
                    clsGP.SetDigitalOutput(14, 0)
                Case "btnDigitalOutput15Clear"
                    txtDigitalOutput15.Text = "0"
                    clsGP.SetDigitalOutput(15, 0)

            End Select

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' The same layout as the Clear handler, but each Case writes "1" into the text box and sends
    ''' level 1 to the matching output.
    ''' </summary>
    Private Sub btnDigitalOutputSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
     btnDigitalOutput0Set.Click, btnDigitalOutput1Set.Click, btnDigitalOutput2Set.Click, btnDigitalOutput3Set.Click, _
     btnDigitalOutput4Set.Click, btnDigitalOutput5Set.Click, btnDigitalOutput6Set.Click, btnDigitalOutput7Set.Click, _
     btnDigitalOutput8Set.Click, btnDigitalOutput9Set.Click, btnDigitalOutput10Set.Click, btnDigitalOutput11Set.Click, _
     btnDigitalOutput12Set.Click, btnDigitalOutput13Set.Click, btnDigitalOutput14Set.Click, btnDigitalOutput15Set.Click

        Try
            Dim MyButton As dragonGB.dragonGB = CType(sender, dragonGB.dragonGB)

            Select Case MyButton.Name

                Case "btnDigitalOutput0Set"
                    ' As in the Clear handler, the text box changes before the call, so it shows
                    ' "1" even if the call then throws.
                    txtDigitalOutput0.Text = "1"
                    clsGP.SetDigitalOutput(0, 1)
                Case "btnDigitalOutput1Set"
                    txtDigitalOutput1.Text = "1"
                    clsGP.SetDigitalOutput(1, 1)
                Case "btnDigitalOutput2Set"
                    txtDigitalOutput2.Text = "1"
                    clsGP.SetDigitalOutput(2, 1)
                Case "btnDigitalOutput3Set"
                    txtDigitalOutput3.Text = "1"
                    clsGP.SetDigitalOutput(3, 1)
                Case "btnDigitalOutput4Set"
                    txtDigitalOutput4.Text = "1"
                    clsGP.SetDigitalOutput(4, 1)
                Case "btnDigitalOutput5Set"
                    txtDigitalOutput5.Text = "1"
                    clsGP.SetDigitalOutput(5, 1)
                Case "btnDigitalOutput6Set"
                    txtDigitalOutput6.Text = "1"
                    clsGP.SetDigitalOutput(6, 1)
                Case "btnDigitalOutput7Set"
                    txtDigitalOutput7.Text = "1"
                    clsGP.SetDigitalOutput(7, 1)
                Case "btnDigitalOutput8Set"
                    txtDigitalOutput8.Text = "1"
                    clsGP.SetDigitalOutput(8, 1)
                Case "btnDigitalOutput9Set"
                    txtDigitalOutput9.Text = "1"
                    clsGP.SetDigitalOutput(9, 1)
                Case "btnDigitalOutput10Set"
                    txtDigitalOutput10.Text = "1"
                    clsGP.SetDigitalOutput(10, 1)
                Case "btnDigitalOutput11Set"
                    txtDigitalOutput11.Text = "1"
                    clsGP.SetDigitalOutput(11, 1)
                Case "btnDigitalOutput12Set"
                    txtDigitalOutput12.Text = "1"
                    clsGP.SetDigitalOutput(12, 1)
                Case "btnDigitalOutput13Set"
                    txtDigitalOutput13.Text = "1"
                    clsGP.SetDigitalOutput(13, 1)
                Case "btnDigitalOutput14Set"
                    txtDigitalOutput14.Text = "1"
                    clsGP.SetDigitalOutput(14, 1)
                Case "btnDigitalOutput15Set"
                    txtDigitalOutput15.Text = "1"
                    clsGP.SetDigitalOutput(15, 1)

            End Select

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' Clears channels 0 to 15 in order, writing each box and then its output. An exception part
    ''' way, say on channel 6, leaves channels 6 to 15 at their earlier levels and boxes, because
    ''' the Catch ends the sequence.
    ''' </summary>
    Private Sub btnDigitalOutputClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDigitalOutputClearAll.Click
        Try
            txtDigitalOutput0.Text = "0"
            clsGP.SetDigitalOutput(0, 0)
            txtDigitalOutput1.Text = "0"
            clsGP.SetDigitalOutput(1, 0)
            txtDigitalOutput2.Text = "0"
            clsGP.SetDigitalOutput(2, 0)
            txtDigitalOutput3.Text = "0"
            clsGP.SetDigitalOutput(3, 0)
            txtDigitalOutput4.Text = "0"
            clsGP.SetDigitalOutput(4, 0)
            txtDigitalOutput5.Text = "0"
            clsGP.SetDigitalOutput(5, 0)
            txtDigitalOutput6.Text = "0"
            clsGP.SetDigitalOutput(6, 0)
            txtDigitalOutput7.Text = "0"
            clsGP.SetDigitalOutput(7, 0)
            txtDigitalOutput8.Text = "0"
            clsGP.SetDigitalOutput(8, 0)
            txtDigitalOutput9.Text = "0"
            clsGP.SetDigitalOutput(9, 0)
            txtDigitalOutput10.Text = "0"
            clsGP.SetDigitalOutput(10, 0)
            txtDigitalOutput11.Text = "0"
            clsGP.SetDigitalOutput(11, 0)
            txtDigitalOutput12.Text = "0"
            clsGP.SetDigitalOutput(12, 0)
            txtDigitalOutput13.Text = "0"
            clsGP.SetDigitalOutput(13, 0)
            txtDigitalOutput14.Text = "0"
            clsGP.SetDigitalOutput(14, 0)
            txtDigitalOutput15.Text = "0"
            clsGP.SetDigitalOutput(15, 0)

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' Sets channels 0 to 15 high in order, with the same box-then-output pairing as the clear-all
    ''' handler. A failure stops the remaining channels, which keep their earlier state.
    ''' </summary>
    Private Sub btnDigitalOutputSetAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDigitalOutputSetAll.Click
        Try
            txtDigitalOutput0.Text = "1"
            clsGP.SetDigitalOutput(0, 1)
            txtDigitalOutput1.Text = "1"
            clsGP.SetDigitalOutput(1, 1)
            txtDigitalOutput2.Text = "1"
            clsGP.SetDigitalOutput(2, 1)
            txtDigitalOutput3.Text = "1"
            clsGP.SetDigitalOutput(3, 1)
            txtDigitalOutput4.Text = "1"
            clsGP.SetDigitalOutput(4, 1)
            txtDigitalOutput5.Text = "1"
            clsGP.SetDigitalOutput(5, 1)
            txtDigitalOutput6.Text = "1"
            clsGP.SetDigitalOutput(6, 1)
            txtDigitalOutput7.Text = "1"
            clsGP.SetDigitalOutput(7, 1)
            txtDigitalOutput8.Text = "1"
            clsGP.SetDigitalOutput(8, 1)
            txtDigitalOutput9.Text = "1"
            clsGP.SetDigitalOutput(9, 1)
            txtDigitalOutput10.Text = "1"
            clsGP.SetDigitalOutput(10, 1)
            txtDigitalOutput11.Text = "1"
            clsGP.SetDigitalOutput(11, 1)
            txtDigitalOutput12.Text = "1"
            clsGP.SetDigitalOutput(12, 1)
            txtDigitalOutput13.Text = "1"
            clsGP.SetDigitalOutput(13, 1)
            txtDigitalOutput14.Text = "1"
            clsGP.SetDigitalOutput(14, 1)
            txtDigitalOutput15.Text = "1"
            clsGP.SetDigitalOutput(15, 1)

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

#End Region 'Event Handlers - Digital I/O Tab Page

#Region "Event Handlers - Pulse Generator I/O Tab Page"

    ''' <summary>
    ''' Sends the imaging galvo X source selection to clsGP as the raw list index. The order of the
    ''' list items must therefore match the source numbering clsGP expects.
    ''' </summary>
    Private Sub cboImagingGalvoXSource_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboImagingGalvoXSource.SelectedIndexChanged
        Try
            ' The blnReady test keeps changes made while it is False from reaching clsGP. The list
            ' still shows the new choice in that case. A later change after blnReady becomes True
            ' is needed to send one.
            If blnReady Then clsGP.SetImagingGalvoXSource(cboImagingGalvoXSource.SelectedIndex)
            ' Called on every selection change, including ones that send nothing because blnReady
            ' is False.
            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' Same as the galvo X handler, but for the imaging galvo Y source.
    ''' </summary>
    Private Sub cboImagingGalvoYSource_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboImagingGalvoYSource.SelectedIndexChanged
        Try
            If blnReady Then clsGP.SetImagingGalvoYSource(cboImagingGalvoYSource.SelectedIndex)
            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern for the uncaging galvo X source: the raw index is sent only when blnReady is
    ''' True.
    ''' </summary>
    Private Sub cboUncagingGalvoXSource_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUncagingGalvoXSource.SelectedIndexChanged
        Try
            If blnReady Then clsGP.SetUncagingGalvoXSource(cboUncagingGalvoXSource.SelectedIndex)
            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern for the uncaging galvo Y source.
    ''' </summary>
    Private Sub cboUncagingGalvoYSource_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUncagingGalvoYSource.SelectedIndexChanged
        Try
            If blnReady Then clsGP.SetUncagingGalvoYSource(cboUncagingGalvoYSource.SelectedIndex)
            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern for the dual-scan galvo X source.
    ''' </summary>
    Private Sub cboDualScanGalvoXSource_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDualScanGalvoXSource.SelectedIndexChanged
        Try
            If blnReady Then clsGP.SetDualScanGalvoXSource(cboDualScanGalvoXSource.SelectedIndex)
            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

#End Region 'Event Handlers - Pulse Generator I/O Tab Page

#Region "Event Handlers - Debugging I/O Tab Page"

    ''' <summary>
    ''' Asks clsGP for the I2C error status. Nothing here reads a result; any exception is reported
    ''' in the message box.
    ''' </summary>
    Private Sub btnGetI2CErrorStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetI2CErrorStatus.Click
        Try
            clsGP.GetI2CErrorStatus()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

#End Region 'Event Handlers - Debugging I/O Tab Page

#Region "Event Handlers - MBS I/O Tab Page"

    ''' <summary>
    ''' Sends the laser source list index to clsGP only while blnReady is True, then calls
    ''' AvertControlFocus in every case.
    ''' </summary>
    Private Sub cboLaserSource_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLaserSource.SelectedIndexChanged
        Try
            If blnReady Then clsGP.SetLaserSource(cboLaserSource.SelectedIndex)
            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' The Pockels cell handlers share one clsGP method. The first argument picks the cell (0 here,
    ''' 1 in the next handler), and the second is the list index unchanged.
    ''' </summary>
    Private Sub cboPockelsCell0Source_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPockelsCell0Source.SelectedIndexChanged
        Try
            ' When blnReady is False, the cell keeps whatever source clsGP last set, even though
            ' the list now shows another choice.
            If blnReady Then clsGP.SetPockelsCellSource(0, cboPockelsCell0Source.SelectedIndex)
            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    Private Sub cboPockelsCell1Source_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPockelsCell1Source.SelectedIndexChanged
        Try
            If blnReady Then clsGP.SetPockelsCellSource(1, cboPockelsCell1Source.SelectedIndex)
            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' The four PMT handlers differ only in the PMT number, 0 to 3, passed as the first argument.
    ''' The selected index is passed through unchanged as the source.
    ''' </summary>
    Private Sub cboPMT0Source_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPMT0Source.SelectedIndexChanged
        Try
            ' Unlike the shutter list below, no remapping is done here: list index 2 is sent as
            ' source 2.
            If blnReady Then clsGP.SetPMTSource(0, cboPMT0Source.SelectedIndex)
            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    Private Sub cboPMT1Source_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPMT1Source.SelectedIndexChanged
        Try
            If blnReady Then clsGP.SetPMTSource(1, cboPMT1Source.SelectedIndex)
            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    Private Sub cboPMT2Source_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPMT2Source.SelectedIndexChanged
        Try
            If blnReady Then clsGP.SetPMTSource(2, cboPMT2Source.SelectedIndex)
            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    Private Sub cboPMT3Source_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPMT3Source.SelectedIndexChanged
        Try
            If blnReady Then clsGP.SetPMTSource(3, cboPMT3Source.SelectedIndex)
            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other source lists, the shutter list's index is remapped before it is sent to
    ''' shutter 0.
    ''' </summary>
    Private Sub cboShutter0Source_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboShutter0Source.SelectedIndexChanged
        Try
            If blnReady Then
                ' The mapping from list index to value sent is 0 to -1, 1 to 1, 2 to 0, 3 to 2 and
                ' 4 to 3. A SelectedIndex outside 0 to 4, such as -1 when nothing is selected,
                ' matches no Case, and nothing is sent.
                Select Case cboShutter0Source.SelectedIndex
                    ' The first list entry is the only one that sends a negative value. The second
                    ' entry, not the first, sends 0.
                    Case 0 : clsGP.SetShutterSource(0, -1)
                    Case 1 : clsGP.SetShutterSource(0, 1)
                    Case 2 : clsGP.SetShutterSource(0, 0)
                    ' Indexes 3 and 4 are each sent as one less than the index, so picking the
                    ' fifth entry sends 3.
                    Case 3 : clsGP.SetShutterSource(0, 2)
                    Case 4 : clsGP.SetShutterSource(0, 3)
                End Select
            End If
            ' Runs even when blnReady is False or the index matched no Case.
            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

#End Region 'Event Handlers - MBS I/O Tab Page

End Class
