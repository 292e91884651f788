''' <summary>Jobs 7 to 10: pin directions, output levels, write and read one byte (asynchronous mode).</summary>
Public Class PinTests

    ''' <summary>D0 to D3 as outputs driven 1010 (D1 and D3 Hi).</summary>
    Private Shared Sub DriveLowNibble1010(app As RunningProgram)
        app.Ui(Sub()
                   ' Making D0 to D3 outputs gives a PinMode of 0Fh; setting only D1 and D3 High
                   ' gives an OutputSignal of 0Ah (bits 1 and 3).
                   app.Main._D0_OUT.Checked = True : app.Main._D1_OUT.Checked = True
                   app.Main._D2_OUT.Checked = True : app.Main._D3_OUT.Checked = True
                   app.Main.D1_H.Checked = True : app.Main.D3_H.Checked = True
               End Sub)
    End Sub

    ''' <summary>The input-signal lamps as drawn, D0 first: True where the lamp is red (ON).</summary>
    Private Shared Function Lamps(app As RunningProgram) As Boolean()
        Return app.Ui(Function()
                          Dim panel = app.Main.SignalPanel
                          Dim widths = panel.GetColumnWidths(), heights = panel.GetRowHeights()
                          ' x is the middle of the fourth column, where the lamps are drawn; row 0
                          ' is a header, so lamp n sits in row n + 1.
                          Dim x = widths(0) + widths(1) + widths(2) + widths(3) \ 2
                          Dim lit(7) As Boolean
                          Using picture As New Bitmap(panel.Width, panel.Height)
                              panel.DrawToBitmap(picture, New Rectangle(0, 0, panel.Width, panel.Height))
                              Dim y = heights(0)
                              For n = 0 To 7
                                  Dim c = picture.GetPixel(x, y + heights(n + 1) \ 2)
                                  ' A pixel counts as lit only when it is strongly red; any other
                                  ' colour counts as off.
                                  lit(n) = c.R > 200 AndAlso c.G < 80 AndAlso c.B < 80
                                  y += heights(n + 1)
                              Next
                          End Using
                          Return lit
                      End Function)
    End Function

    <Fact>
    Public Sub OutputPinsMakeTheDirectionMaskAndTakeHiLo()
        Using app As New RunningProgram()
            app.Connect("Async")
            app.Ui(Sub()
                       app.Main._D0_OUT.Checked = True
                       app.Main._D2_OUT.Checked = True
                   End Sub)

            ' Outputs D0 and D2 set mask bits 0 and 2: 1 + 4 = 05h, which the label shows as two
            ' hex digits.
            Assert.Equal(CByte(&H5), PinMode)
            Assert.Equal("入出力: 05h", app.Ui(Function() app.Main.lbPinMode.Text))
            Assert.True(app.Ui(Function() app.Main.D0_H.Enabled AndAlso app.Main.D0_L.Enabled AndAlso app.Main.D2_H.Enabled))
            ' D1 is still an input, so its High and Low buttons stay disabled.
            Assert.False(app.Ui(Function() app.Main.D1_H.Enabled OrElse app.Main.D1_L.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub APinSwitchedBackToInputLeavesTheMaskAndLosesHiLo()
        Using app As New RunningProgram()
            app.Connect("Async")
            app.Ui(Sub()
                       app.Main._D0_OUT.Checked = True
                       app.Main._D2_OUT.Checked = True
                       app.Main._D0_IN.Checked = True
                   End Sub)

            ' Switching D0 back to input clears bit 0, so 05h becomes 04h.
            Assert.Equal(CByte(&H4), PinMode)
            Assert.False(app.Ui(Function() app.Main.D0_H.Enabled OrElse app.Main.D0_L.Enabled))
            Assert.True(app.Ui(Function() app.Main.D2_H.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub HiLoButtonsMakeTheOutputSignal()
        Using app As New RunningProgram()
            app.Connect("Async")
            DriveLowNibble1010(app)

            ' D1 and D3 High: 2 + 8 = 0Ah.
            Assert.Equal(CByte(&HA), OutputSignal)
            Assert.Equal("出力: 0Ah", app.Ui(Function() app.Main.lbOutput.Text))

            app.Ui(Sub() app.Main.D3_L.Checked = True)
            ' Setting D3 Low clears bit 3, which leaves 02h.
            Assert.Equal(CByte(&H2), OutputSignal)
        End Using
    End Sub

    <Fact>
    Public Sub SendWritesTheOutputSignalToThePins()
        Using app As New RunningProgram()
            app.Connect("Async")
            DriveLowNibble1010(app)

            Assert.Empty(app.Ui(Sub() app.Main.ButtonWriteBits.PerformClick()))

            Dim levels As Byte
            ' FT_GetBitMode returns the present pin levels in its byte; the low four bits, the
            ' outputs, must read 1010.
            Assert.Equal(0, FT_GetBitMode(FT_Handle, levels))
            Assert.Equal(CByte(&HA), CByte(levels And &HF))
        End Using
    End Sub

    <Fact>
    Public Sub ReceiveShowsThePinsMergedWithTheInputs()
        Using app As New RunningProgram(inputs:="5F")
            app.Connect("Async")
            DriveLowNibble1010(app)
            app.Ui(Sub() app.Main.ButtonWriteBits.PerformClick())

            Assert.Empty(app.Ui(Sub() app.Main.ButtonReadBits.PerformClick()))

            ' The high nibble 5 comes from inputs 5F on D4 to D7; the low nibble A comes from the
            ' outputs driven on D0 to D3, in place of F.
            Assert.Equal("入力: 5Ah", app.Ui(Function() app.Main.lbInput.Text))
            Assert.Equal("5A", app.Ui(Function() app.Main.tbRX.Text))
            ' The lamps run D0 first, so 5Ah = 0101 1010 lights D1, D3, D4 and D6.
            Assert.Equal({False, True, False, True, True, False, True, False}, Lamps(app))
        End Using
    End Sub

    <Fact>
    Public Sub AWriteTheDriverRefusesShowsItsMessage()
        Using app As New RunningProgram()
            app.Connect("Async")
            ' With the handle closed behind the program's back, the next driver call on it fails.
            FT_Close(FT_Handle)  ' the device goes away behind the program's back

            Dim shown = app.Ui(Sub() app.Main.ButtonWriteBits.PerformClick())

            ' The write begins by resetting the bit mode; that step fails here, and its message is
            ' shown as written.
            Assert.Equal({"ビット モード をリセットすることができませんでした（Rsset）。"}, shown)
            ' Cleared by hand so that Dispose does not close the handle a second time.
            DeviceOpened = False
        End Using
    End Sub

End Class
