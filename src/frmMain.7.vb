' Sends the choices in the two shutter source combo boxes to clsGP.SetShutterSource, turning each
' list position into a source code for shutter channel 1 or 2. Both handlers share the blnReady
' gate, then call AvertControlFocus and show any exception in a message box.
Option Strict On

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form



    Private Sub cboShutter1Source_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShutter1Source.SelectedIndexChanged
        'set shutter #1 data source
        Try
            ' When blnReady is False the change is not sent, but AvertControlFocus below still
            ' runs.
            If blnReady Then   '* for manual control
                ' List position is not the source code: 0 sends -1, 1 sends 1, 2 sends 0, 3 sends
                ' 2 and 4 sends 3. Any other index, such as -1 with no selection, sends nothing.
                Select Case Me.cboShutter1Source.SelectedIndex

                    Case 0
                        clsGP.SetShutterSource(iChan:=1, Source:=-1)
                    Case 1
                        clsGP.SetShutterSource(iChan:=1, Source:=1)
                    Case 2
                        clsGP.SetShutterSource(iChan:=1, Source:=0)
                    Case 3
                        clsGP.SetShutterSource(iChan:=1, Source:=2)
                    Case 4
                        clsGP.SetShutterSource(iChan:=1, Source:=3)

                End Select
            End If
            AvertControlFocus()
        Catch ex As Exception
            ' The error is shown and not rethrown, so the combo box keeps its new index even if
            ' the send failed.
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub


    Private Sub cboShutter2Source_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShutter2Source.SelectedIndexChanged
        'set shutter #2 data source
        Try
            If blnReady Then   '* for manual control
                ' This is the same mapping as shutter 1, sent on channel 2, so both tables must be
                ' changed together.
                Select Case Me.cboShutter2Source.SelectedIndex

                    Case 0
                        clsGP.SetShutterSource(iChan:=2, Source:=-1)
                    Case 1
                        clsGP.SetShutterSource(iChan:=2, Source:=1)
                    Case 2
                        clsGP.SetShutterSource(iChan:=2, Source:=0)
                    Case 3
                        clsGP.SetShutterSource(iChan:=2, Source:=2)
                    Case 4
                        clsGP.SetShutterSource(iChan:=2, Source:=3)

                End Select
            End If
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub



End Class
