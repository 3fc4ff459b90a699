Public Class clsGPIO
    Inherits FTDIUSBDevice

    ''' <summary>
    ''' Rebuilt on every send, so it holds only the most recent command.
    ''' </summary>
    Public CommandBuffer() As Byte

    ''' <summary>
    ''' Two-letter command codes. SendCommand compares the first two characters of a command against
    ''' these, so a new code must also be two characters long.
    ''' </summary>
    Private Structure Cmd
        Const AnalogInput As String = "Ad"
        Const AnalogOutput As String = "Da"
        Const DigitalInput As String = "Di"
        Const DigitalOutput As String = "Do"
        Const DualScanX As String = "Ds"
        Const FirmwareVersion As String = "V?"
        Const I2CErrorStatus As String = "Es"
        Const ImagingGalvoX As String = "Ix"
        Const ImagingGalvoY As String = "Iy"
        Const Laser As String = "La"
        Const PMT As String = "Pm"
        Const PockelsCell As String = "Pc"
        Const Shutter As String = "Sh"
        Const UncagingGalvoX As String = "Ux"
        Const UncagingGalvoY As String = "Uy"

        Private Header As Integer
    End Structure

    ''' <summary>
    ''' Returns four decimal places using the current culture's separator, e.g. 1.5 gives "1.5000".
    ''' A formatting failure yields "0".
    ''' </summary>
    Private Function FormatLength(ByVal data As Double)
        Try
            Return Format(data, "0.0000")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
            Return "0"
        End Try
    End Function

    Public Sub GetAnalogInput(ByVal channel As Byte)
        'Queries the board for the current Analog input value on specified channel
        Try
            'Send command
            SendCommand(Cmd.AnalogInput & " " & channel, True)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Public Sub GetDigitalInput(ByVal channel As Byte)
        'Queries the board for the current Digital input value on specified channel
        Try
            'Send command
            SendCommand(Cmd.DigitalInput & " " & channel, True)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Public Sub GetDigitalInputs()
        'Queries the board for the current Digital input values on all channels
        Try
            'Send command
            SendCommand(Cmd.DigitalInput, True)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Public Sub GetFirmwareVersion()
        'Queries the board for the current stage firmware version
        Try
            'Send command
            SendCommand(Cmd.FirmwareVersion, True)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Public Sub GetI2CErrorStatus()
        'Queries the board for the current I2C error status val (50 = OK)
        Try
            'Send command
            SendCommand(Cmd.I2CErrorStatus, True)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Public Sub SendCommand(ByVal command As String, ByVal isReadCommand As Boolean)
        Dim i As Integer, bytesToRead As Integer, bytesRead As Integer, _
            s As String, x As Integer, digitalInputValue As String

        Try
            'Create byte array
            ReDim CommandBuffer(command.Length)

            'Fill in command
            For i = 0 To CommandBuffer.Length - 2
                CommandBuffer(i) = Asc(command.Substring(i, 1))
            Next i

            CommandBuffer(CommandBuffer.Length - 1) = 0

            ' The command is logged before it is written, so it appears in the list even if the
            ' write then fails.
            frmMain.UpdateStatusListBox(0, "Sending string " & Chr(34) & command & Chr(34))

            'Send out the command
            FT_Out_Buffer = CommandBuffer
            ' The length passed includes the trailing zero, so the terminator goes out with the
            ' text.
            Write_Data_Bytes(CommandBuffer.Length)
            Threading.Thread.Sleep(10)

            'Check to see if there is data to read in response to the command
            If (isReadCommand) Then
                ' The response is not awaited; only the bytes queued about 110 ms after the write
                ' are read, so anything arriving later stays in the queue.
                Threading.Thread.Sleep(100)             'Delay to allow device to write data
                ' When nothing has arrived this is 0, no bytes are read and the response string
                ' stays empty.
                bytesToRead = Get_USB_Device_Queue_Status() 'Determine # of bytes that can be read
                bytesRead = Read_Data_Bytes(bytesToRead) 'Read the data
                frmMain.UpdateStatusListBox(0, "  Received " & bytesRead & " byte(s)")

                'Extract the string
                s = ""
                For x = 0 To bytesRead - 1
                    ' Each received byte becomes one character. A zero byte is kept in the string.
                    s = s & Chr(FT_In_Buffer(x))
                Next x

                frmMain.UpdateStatusListBox(0, "    Response = " & s)

                ' All command codes are two characters, so this matches both "Di" and "Di n". The
                ' read-all request therefore also updates a single text box.
                If (command.Substring(0, 2) = Cmd.DigitalInput) Then
                    ' Only the first character of the response is shown. An empty response makes
                    ' Substring throw, and the Catch below reports it.
                    digitalInputValue = s.Substring(0, 1)
                    ' The text box is chosen by the name of the button the form last recorded, not
                    ' by the channel in the command. An unmatched name updates nothing.
                    Select Case frmMain.strDigitalInputSelect
                        Case "btnDigitalInput0Read"
                            frmMain.txtDigitalInput0.Text = digitalInputValue
                        Case "btnDigitalInput1Read"
                            frmMain.txtDigitalInput1.Text = digitalInputValue
                        Case "btnDigitalInput2Read"
                            frmMain.txtDigitalInput2.Text = digitalInputValue
                        Case "btnDigitalInput3Read"
                            frmMain.txtDigitalInput3.Text = digitalInputValue
                        Case "btnDigitalInput4Read"
                            frmMain.txtDigitalInput4.Text = digitalInputValue
                        Case "btnDigitalInput5Read"
                            frmMain.txtDigitalInput5.Text = digitalInputValue
                        Case "btnDigitalInput6Read"
                            frmMain.txtDigitalInput6.Text = digitalInputValue
                        Case "btnDigitalInput7Read"
                            frmMain.txtDigitalInput7.Text = digitalInputValue
                        Case "btnDigitalInput8Read"
                            frmMain.txtDigitalInput8.Text = digitalInputValue
                        Case "btnDigitalInput9Read"
                            frmMain.txtDigitalInput9.Text = digitalInputValue
                        Case "btnDigitalInput10Read"
                            frmMain.txtDigitalInput10.Text = digitalInputValue
                        Case "btnDigitalInput11Read"
                            frmMain.txtDigitalInput11.Text = digitalInputValue
                        Case "btnDigitalInput12Read"
                            frmMain.txtDigitalInput12.Text = digitalInputValue
                        Case "btnDigitalInput13Read"
                            frmMain.txtDigitalInput13.Text = digitalInputValue
                        Case "btnDigitalInput14Read"
                            frmMain.txtDigitalInput14.Text = digitalInputValue
                        Case "btnDigitalInput15Read"
                            frmMain.txtDigitalInput15.Text = digitalInputValue
                    End Select

                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Sub

    Public Sub SetAnalogOutput(ByVal channel As Byte, ByVal data As Integer)
        'Sets the board Analog output value on specified channel (valid output values = 0-4096 with 12 bit resolution)
        Try
            'Send command
            SendCommand(Cmd.AnalogOutput & " " & channel & " " & data, True)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Public Sub SetDigitalOutput(ByVal channel As Byte, ByVal data As Integer)
        'Sets the board Digital output value on specified channel (valid output values are 0 or 1)
        Try
            'Send command
            SendCommand(Cmd.DigitalOutput & " " & channel & " " & data, True)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Public Sub SetDualScanGalvoXSource(ByVal source As Integer)
        'Sets the board dual scan galvo x analog signal source (valid output values are 0-7 or none)
        Try
            'Send command
            If (source = 0) Then
                ' Every call here passes True, so each setting waits for and logs the board's
                ' reply.
                SendCommand(Cmd.DualScanX, True)
            Else
                SendCommand(Cmd.DualScanX & " " & source - 1, True)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Public Sub SetImagingGalvoXSource(ByVal source As Integer)
        'Sets the board imaging galvo x analog signal source (valid output values are 0-7 or none)
        Try
            'Send command
            If (source = 0) Then
                SendCommand(Cmd.ImagingGalvoX, True)
            Else
                SendCommand(Cmd.ImagingGalvoX & " " & source - 1, True)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Public Sub SetImagingGalvoYSource(ByVal source As Integer)
        'Sets the board imaging galvo y analog signal source (valid output values are 0-7 or none)
        Try
            'Send command
            If (source = 0) Then
                SendCommand(Cmd.ImagingGalvoY, True)
            Else
                SendCommand(Cmd.ImagingGalvoY & " " & source - 1, True)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Public Sub SetLaserSource(ByVal source As Integer)
        'Sets the board laser analog signal source to specified board output
        Try
            'Send command
            SendCommand(Cmd.Laser & " " & source, True)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Public Sub SetPMTSource(ByVal pmtSelect As Integer, ByVal source As Integer)
        'Sets the board PMT analog signal source (valid output values are 0-7 or none)
        Try
            'Send command
            If (source = 0) Then
                SendCommand(Cmd.PMT & " " & pmtSelect, True)
            Else
                SendCommand(Cmd.PMT & " " & pmtSelect & " " & source - 1, True)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Public Sub SetPockelsCellSource(ByVal pockelsCellSelect As Integer, ByVal source As Integer)
        'Sets the board pockels cell analog signal source (valid output values are 0-7 or none)
        Try
            'Send command
            If (source = 0) Then
                SendCommand(Cmd.PockelsCell & " " & pockelsCellSelect, True)
            Else
                SendCommand(Cmd.PockelsCell & " " & pockelsCellSelect & " " & source - 1, True)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Public Sub SetShutterSource(ByVal iChan As Integer, ByVal source As Integer)
        'Sets the board shutter analog signal source (valid output values are 0-7 or none)
        Try
            'Send command
            If (source = -1) Then
                SendCommand(Cmd.Shutter & " " & iChan, True)
            Else
                SendCommand(Cmd.Shutter & " " & iChan & " " & source, True)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Public Sub SetUncagingGalvoXSource(ByVal source As Integer)
        'Sets the board uncaging galvo x analog signal source (valid output values are 0-7 or none)
        Try
            'Send command
            If (source = 0) Then
                SendCommand(Cmd.UncagingGalvoX, True)
            Else
                SendCommand(Cmd.UncagingGalvoX & " " & source - 1, True)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Public Sub SetUncagingGalvoYSource(ByVal source As Integer)
        'Sets the board uncaging galvo y analog signal source (valid output values are 0-7 or none)
        Try
            'Send command
            If (source = 0) Then
                SendCommand(Cmd.UncagingGalvoY, True)
            Else
                SendCommand(Cmd.UncagingGalvoY & " " & source - 1, True)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

End Class
