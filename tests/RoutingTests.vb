''' <summary>The signal routing lists.</summary>
Public Class RoutingTests

    ''' <summary>Chooses each position in turn and returns the commands sent.</summary>
    Private Function Choose(ByVal f As frmMain, ByVal list As ComboBox, ParamArray positions() As Integer) As String()
        ' Cleared so that Sent returns only the commands this call causes.
        f.lstStatus.Items.Clear()
        For Each position In positions
            ' A list raises its change event only when the index really changes, so each test
            ' first picks a nonzero position and then goes back to 0.
            list.SelectedIndex = position
        Next
        Return Sent(f)
    End Function

    <Fact>
    Public Sub EachListSendsItsCodeChannelAndSource()
        OnWindow(
            Sub(f)
                Connected(f)
                ' The laser list sends its position as it stands, 0 included. Every other list
                ' sends position minus one (3 on Pockels cell 0 gives "Pc 0 2"), and at position 0
                ' sends its code with no source.
                Assert.Equal({"La 2", "La 0"}, Choose(f, f.cboLaserSource, 2, 0))
                Assert.Equal({"Pc 0 2", "Pc 0"}, Choose(f, f.cboPockelsCell0Source, 3, 0))
                Assert.Equal({"Pc 1 7", "Pc 1"}, Choose(f, f.cboPockelsCell1Source, 8, 0))
                Assert.Equal({"Pm 0 0", "Pm 0"}, Choose(f, f.cboPMT0Source, 1, 0))
                Assert.Equal({"Pm 1 1", "Pm 1"}, Choose(f, f.cboPMT1Source, 2, 0))
                Assert.Equal({"Pm 2 4", "Pm 2"}, Choose(f, f.cboPMT2Source, 5, 0))
                Assert.Equal({"Pm 3 6", "Pm 3"}, Choose(f, f.cboPMT3Source, 7, 0))
                Assert.Equal({"Ix 3", "Ix"}, Choose(f, f.cboImagingGalvoXSource, 4, 0))
                Assert.Equal({"Iy 1", "Iy"}, Choose(f, f.cboImagingGalvoYSource, 2, 0))
                Assert.Equal({"Ux 0", "Ux"}, Choose(f, f.cboUncagingGalvoXSource, 1, 0))
                Assert.Equal({"Uy 2", "Uy"}, Choose(f, f.cboUncagingGalvoYSource, 3, 0))
                Assert.Equal({"Ds 1", "Ds"}, Choose(f, f.cboDualScanGalvoXSource, 2, 0))
                ' Each routing reply is "none"; only the last one is checked.
                Assert.Equal("    Response = none", Log(f).Last())
            End Sub)
    End Sub

    <Fact>
    Public Sub ShutterPositionsMapToNoneOneZeroTwoAndThree()
        OnWindow(
            Sub(f)
                Connected(f)
                Dim shutters = {f.cboShutter0Source, f.cboShutter1Source, f.cboShutter2Source}
                For n = 0 To 2
                    Dim shutter As Integer = n
                    ' Shutter positions 1, 2, 3 and 4 send 1, 0, 2 and 3, and position 0 sends no
                    ' value.
                    Dim expected = {"Sh {0} 1", "Sh {0} 0", "Sh {0} 2", "Sh {0} 3", "Sh {0}"}.Select(Function(s) String.Format(s, shutter))
                    ' Ending on 0 leaves each shutter list at "Close", the first entry, as the
                    ' start test on the shared window expects.
                    Assert.Equal(expected, Choose(f, shutters(n), 1, 2, 3, 4, 0))
                Next
            End Sub)
    End Sub

End Class
