' Drives a USB-attached device through the clsGP object. It connects and disconnects, sends typed
' commands, and polls digital inputs on a timer. The connect button's text holds the connection
' state: each click reads it to choose the action, and it is rewritten only when clsGP.FT_Status
' is 0 after the open or close. Each connection step is logged as a line in lstStatus and then
' marked PASS or FAIL, which needs UpdateStatusListBox mode 0 to add and select a line before mode
' 1 appends to it. Each method catches its own exceptions and shows them in a message box.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports dragonGB.clsButton
Imports System.Xml.XPath

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' If ConnectUSB reports a failure, the button text is left as it was, so the next click
    ''' repeats the same action.
    ''' </summary>
    Private Sub btnDeviceConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeviceConnection.Click

        Try
            Select Case btnDeviceConnection.ButtonText
                Case "Connect"
                    ConnectUSB(1)
                Case "Disconnect"
                    ConnectUSB(0)
            End Select

            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & ControlChars.NewLine & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnQueryDigitalInputs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQueryDigitalInputs.Click

        Try
            If btnQueryDigitalInputs.ButtonText = "Query Digital Inputs" Then
                ' The box's value is used as the timer interval in milliseconds. Text that is not
                ' a number, or a value of zero or less, throws here, before the button changes, so
                ' the button still reads "Query Digital Inputs".
                tmrQueryDigitalInputs.Interval = CInt(txtQueryDigitalInputsFrequency.Text)
                btnQueryDigitalInputs.ButtonText = "Abort"
                ChangeButtonColor("ON", btnQueryDigitalInputs)

                ' The count is reset before the timer starts, so the first tick shows 1.
                intQueryDigitalInputsCount = 0
                tmrQueryDigitalInputs.Enabled = True
            Else
                ' Stopping leaves the last count on screen until the next start resets it.
                tmrQueryDigitalInputs.Enabled = False
                btnQueryDigitalInputs.ButtonText = "Query Digital Inputs"
                ChangeButtonColor("OFF", btnQueryDigitalInputs)
            End If

        Catch ex As Exception
            MsgBox(ex.Message & ControlChars.NewLine & ex.StackTrace)
        End Try
    End Sub

    Private Sub cboConnectionMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboConnectionMethod.SelectedIndexChanged

        Try
            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & ControlChars.NewLine & ex.StackTrace)
        End Try
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            'Define general AssemblyInfo object and extract assembly-specific information
            Dim aInfo As AssemblyInfo = New AssemblyInfo
            Me.Text = aInfo.Title

            'Set combo box selected indeces
            cboConnectionMethod.SelectedIndex = 0
            ' Setting index 0 throws if a combo box has no items, and the catch then skips
            ' blnReady = True below.
            cboPockelsCell0Source.SelectedIndex = 0
            cboPockelsCell1Source.SelectedIndex = 0
            cboShutter0Source.SelectedIndex = 0
            cboShutter1Source.SelectedIndex = 0
            cboShutter2Source.SelectedIndex = 0
            cboImagingGalvoXSource.SelectedIndex = 0
            cboImagingGalvoYSource.SelectedIndex = 0
            cboUncagingGalvoXSource.SelectedIndex = 0
            cboUncagingGalvoYSource.SelectedIndex = 0
            cboDualScanGalvoXSource.SelectedIndex = 0
            cboPMT0Source.SelectedIndex = 0
            cboPMT1Source.SelectedIndex = 0
            cboPMT2Source.SelectedIndex = 0
            cboPMT3Source.SelectedIndex = 0
            cboLaserSource.SelectedIndex = 0

            'Specify a true ready condition
            blnReady = True

            'Avert control focus
            AvertControlFocus()

        Catch ex As Exception
            MsgBox(ex.Message & ControlChars.NewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Each tick runs GetDigitalInputs on the UI thread. An exception here shows a message box but
    ''' does not disable the timer, so later ticks keep polling.
    ''' </summary>
    Private Sub tmrQueryDigitalInputs_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrQueryDigitalInputs.Tick

        Try
            'Increment timer tick counter, display counter value, and get digital inputs
            intQueryDigitalInputsCount += 1
            txtQueryDigitalInputsCount.Text = CStr(intQueryDigitalInputsCount)
            clsGP.GetDigitalInputs()

        Catch ex As Exception
            MsgBox(ex.Message & ControlChars.NewLine & ex.StackTrace)
        End Try
    End Sub

    Private Sub txtCommand_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCommand.KeyPress

        Try
            ' Only Enter sends the command. The text box is not cleared, so pressing Enter again
            ' resends the same text.
            If (e.KeyChar = ControlChars.Cr) Then
                SendTextBoxCommand()
            End If

        Catch ex As Exception
            MsgBox(ex.Message & ControlChars.NewLine & ex.StackTrace)
        End Try
    End Sub

    Private Sub AvertControlFocus()

        Try
            'Steal focus to avoid user leaving focus on buttons
            lblStatus.Select()

        Catch ex As Exception
            MsgBox(ex.Message & ControlChars.NewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' "ON" sets a fixed green gradient, and "OFF" restores the form's buttonGradientColor1 and
    ''' buttonGradientColor2 fields. Any other string leaves the colors unchanged.
    ''' </summary>
    Private Sub ChangeButtonColor(ByVal strMode As String, ByRef btn As dragonGB.dragonGB)

        Try
            Select Case strMode
                Case "ON"
                    btn.ButtonGradientColor1 = System.Drawing.Color.FromArgb(255, 199, 255, 203)
                    btn.ButtonGradientColor2 = System.Drawing.Color.FromArgb(255, 120, 206, 138)
                Case "OFF"
                    btn.ButtonGradientColor1 = buttonGradientColor1
                    btn.ButtonGradientColor2 = buttonGradientColor2
            End Select

        Catch ex As Exception
            MsgBox(ex.Message & ControlChars.NewLine & ex.StackTrace & ControlChars.NewLine & "Case Is = " & strMode)
        End Try
    End Sub

    ''' <summary>
    ''' Returns 0 when the open or close reported FT_Status 0, and 1 when it did not. If an
    ''' exception is caught, the function falls through and returns the Integer default of 0.
    ''' </summary>
    Private Function ConnectUSB(ByVal mode As Integer) As Integer

        Try
            Dim intStatus As Integer = 0

            Select Case mode

                Case 0
                    'Disconnect USB
                    clsGP.Close_USB_Device()

                    'Update the status list box
                    UpdateStatusListBox(0, "Disconnect")

                    'Query status
                    If (clsGP.FT_Status = 0) Then
                        ' Only a passing close switches the button back to "Connect" and the OFF
                        ' colors.
                        UpdateStatusListBox(1, "PASS")
                        intStatus = 0

                        'Change connect button
                        btnDeviceConnection.ButtonText = "Connect"
                        ChangeButtonColor("OFF", btnDeviceConnection)
                    Else
                        'Update the status list box
                        UpdateStatusListBox(1, "FAIL")
                        intStatus = 1
                    End If

                ' After an open, the reset and both purges run whether or not the open passed.
                ' Only the open's status sets the button and the return value.
                Case 1
                    'Open USB connection
                    Select Case cboConnectionMethod.SelectedIndex
                        ' Indices 0 to 3 pass the list position as the device index, and 4 and 5
                        ' pass the selected item as a description. Any other index opens nothing,
                        ' and FT_Status is read as it stands.
                        Case 0, 1, 2, 3
                            clsGP.Open_USB_Device_By_Index(cboConnectionMethod.SelectedIndex)
                        Case 4, 5
                            clsGP.Open_USB_Device_By_Description(cboConnectionMethod.SelectedItem)
                    End Select

                    'Update the status list box
                    UpdateStatusListBox(0, "Connect")

                    'Query status
                    If (clsGP.FT_Status = 0) Then
                        UpdateStatusListBox(1, "PASS")
                        intStatus = 0

                        'Change connect button
                        btnDeviceConnection.ButtonText = "Disconnect"
                        ChangeButtonColor("ON", btnDeviceConnection)
                    Else
                        UpdateStatusListBox(1, "FAIL")
                        intStatus = 1
                    End If

                    'Reset USB device
                    clsGP.Reset_USB_Device()
                    ' The log line is added after its call, so the following mode 1 update marks
                    ' this step's line with its status.
                    UpdateStatusListBox(0, "Reset")

                    'Query status
                    If (clsGP.FT_Status = 0) Then
                        UpdateStatusListBox(1, "PASS")
                    Else
                        UpdateStatusListBox(1, "FAIL")
                    End If

                    'Purge USB device read queue
                    clsGP.Purge_USB_Device_In()
                    UpdateStatusListBox(0, "Input purge")

                    'Query status
                    If (clsGP.FT_Status = 0) Then
                        UpdateStatusListBox(1, "PASS")
                    Else
                        UpdateStatusListBox(1, "FAIL")
                    End If

                    'Purge USB device write queue
                    clsGP.Purge_USB_Device_Out()
                    UpdateStatusListBox(0, "Output purge")

                    'Query status
                    If (clsGP.FT_Status = 0) Then
                        UpdateStatusListBox(1, "PASS")
                    Else
                        UpdateStatusListBox(1, "FAIL")
                    End If

            End Select

            Return intStatus

        Catch ex As Exception
            MsgBox(ex.Message & ControlChars.NewLine & ex.StackTrace)
        End Try
    End Function

    Private Function ConvertVoltage2DAC(ByVal data As Double) As Integer

        Try
            ' Scales by 819 counts per unit. For example, 5.0 gives 4095, and 2.5 gives 2047.5,
            ' which CInt rounds to the even value 2048. A product outside the Integer range
            ' throws, and the caught exception makes the function return 0.
            Return CInt(819 * data)

        Catch ex As Exception
            MsgBox(ex.Message & ControlChars.NewLine & ex.StackTrace)
        End Try
    End Function

    Private Sub SendTextBoxCommand()

        Try
            'Get the text box string
            Dim strText As String = txtCommand.Text

            ' An empty box is only logged and nothing is sent. Text made only of spaces has a
            ' length above zero, so it is sent.
            If (strText.Length > 0) Then
                'Send the command to the device
                clsGP.SendCommand(strText, True)
            Else
                'Notify user that no command was sent
                UpdateStatusListBox(0, "cannot send null command")
            End If

        Catch ex As Exception
            MsgBox(ex.Message & ControlChars.NewLine & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Mode 0 appends a line and selects it. Mode 1 reads the selected line but writes over the
    ''' last line, and these are the same only while the mode 0 line is still selected. Any other
    ''' mode only refreshes the list.
    ''' </summary>
    Public Sub UpdateStatusListBox(ByVal mode As Integer, ByVal strText As String)

        Try
            Select Case mode
                Case 0
                    'Add item and select it
                    lstStatus.Items.Add(strText)
                    lstStatus.SelectedIndex = (lstStatus.Items.Count - 1)
                Case 1
                    ' With nothing selected, SelectedItem is Nothing, so ToString throws and the
                    ' message box is shown instead.
                    Dim strItem As String = lstStatus.SelectedItem.ToString
                    Dim intPad As Integer = 80

                    ' Dots pad the step name to 80 characters before the status. For example,
                    ' "Connect" (7 characters) gets 73 dots and then "PASS". A name of 80 or more
                    ' characters gets no dots.
                    Dim pass As String = strItem.PadRight(intPad, "."c) + strText
                    lstStatus.Items.Item(lstStatus.Items.Count - 1) = pass
            End Select

            'Refresh the status list box
            lstStatus.Refresh()

        Catch ex As Exception
            MsgBox(ex.Message & ControlChars.NewLine & ex.StackTrace)
        End Try
    End Sub
End Class
