''' <summary>Jobs 11 to 13: byte series in synchronous mode, receive format, text tools.</summary>
Public Class SeriesTests

    ''' <summary>
    ''' Connects in synchronous mode with D0 to D3 as outputs; the stand-in's inputs read A on
    ''' D4 to D7, so each byte read back is A0h plus the byte written before it.
    ''' </summary>
    Friend Shared Function SyncProgram() As RunningProgram
        ' Inputs A0 put A on D4 to D7, and the outputs set below drive D0 to D3.
        Dim app As New RunningProgram(inputs:="A0")
        ' Connect picks the first mode item that starts with "Sync".
        app.Connect("Sync")
        app.Ui(Sub()
                   ' All four low pins become outputs, so the low nibble of each byte written
                   ' shows up in the byte read after it.
                   app.Main._D0_OUT.Checked = True : app.Main._D1_OUT.Checked = True
                   app.Main._D2_OUT.Checked = True : app.Main._D3_OUT.Checked = True
               End Sub)
        Return app
    End Function

    Friend Shared Function Send(app As RunningProgram, text As String) As List(Of String)
        Return app.Ui(Sub()
                          app.Main.tbTX.Text = text
                          app.Main.ButtonWriteBytes.PerformClick()
                      End Sub)
    End Function

    <Fact>
    Public Sub SendWritesTheSeriesAndAppendsWhatIsReadBack()
        Using app = SyncProgram()
            Dim shown = Send(app, "01 02 03")

            Assert.Equal({"3 バイト分の データ を送受信しました。"}, shown)
            ' tbRX receives each byte followed by a space delimiter, and the input label shows the
            ' last byte read.
            Assert.Equal("A0 A1 A2 ", app.Ui(Function() app.Main.tbRX.Text))
            Assert.Equal("入力: A2h", app.Ui(Function() app.Main.lbInput.Text))
            Assert.Equal(New Byte() {&HA0, &HA1, &HA2}, DataBuffer)
            ' D gets one column for each byte read, three here.
            Assert.Equal(3, D.GetLength(1))
            ' Column 1 holds A1h = 1010 0001, which read bit 0 first is 1, 0, 0, 0, 0, 1, 0, 1.
            Assert.Equal({1, 0, 0, 0, 0, 1, 0, 1}, Enumerable.Range(0, 8).Select(Function(bit) D(bit, 1)).ToArray())

            Send(app, "04")
            ' A later send appends to tbRX; 04 reads back A3 because the pins were still driven 03
            ' by the previous series.
            Assert.Equal("A0 A1 A2 A3 ", app.Ui(Function() app.Main.tbRX.Text))
        End Using
    End Sub

    <Fact>
    Public Sub EachSendDelimiterSplitsTheBox()
        Using app = SyncProgram()
            app.Ui(Sub() app.Main.RadioButtonCommma.Checked = True)
            ' With the comma delimiter, spaces around an item are ignored and a single digit
            ' counts as one byte, so "1,0F ,3" gives 01 0F 03.
            Send(app, "1,0F ,3")
            Assert.Equal(New Byte() {&H1, &HF, &H3}, FT_Out_Buffer)

            app.Ui(Sub() app.Main.RadioButtonNone.Checked = True)
            ' With no delimiter, the text is cut every two characters.
            Send(app, "0A0B0C0D")
            Assert.Equal(New Byte() {&HA, &HB, &HC, &HD}, FT_Out_Buffer)

            app.Ui(Sub() app.Main.RadioButtonSpace.Checked = True)
            ' With the space delimiter, leading, trailing and doubled spaces produce no empty
            ' entries.
            Send(app, " FF  10 ")
            Assert.Equal(New Byte() {&HFF, &H10}, FT_Out_Buffer)
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptySendBoxSendsNothing()
        Using app = SyncProgram()
            ' A box holding only spaces counts as empty: the program shows a message and sends and
            ' reads nothing.
            Dim shown = Send(app, "  ")

            Assert.Equal({"送信データを入力してください。"}, shown)
            Assert.Equal("", app.Ui(Function() app.Main.tbRX.Text))
        End Using
    End Sub

    <Fact>
    Public Sub ANonHexEntrySendsNothing()
        Using app = SyncProgram()
            Dim shown = Send(app, "01 G2 03")

            ' One bad entry stops the whole series, so nothing is read back.
            Assert.Equal({"送信データ「G2」は 16 進数の 1 バイト（00 ～ FF）ではありません。"}, shown)
            Assert.Equal("", app.Ui(Function() app.Main.tbRX.Text))

            ' 100 is valid hex but exceeds one byte (FFh), so it is refused too.
            Assert.Equal({"送信データ「100」は 16 進数の 1 バイト（00 ～ FF）ではありません。"}, Send(app, "100"))
        End Using
    End Sub

    <Fact>
    Public Sub ReceiveFormatFollowsPrefixAndDelimiterButtons()
        Using app = SyncProgram()
            app.Ui(Sub()
                       app.Main.RadioButtonAddPreFixC.Checked = True
                       app.Main.RadioButtonAddComma.Checked = True
                   End Sub)
            Send(app, "01 02")
            ' With the C prefix and the comma delimiter, each byte becomes 0x plus two hex digits
            ' and a trailing comma.
            Assert.Equal("0xA0,0xA1,", app.Ui(Function() app.Main.tbRX.Text))

            app.Ui(Sub()
                       app.Main.tbRX.Clear()
                       app.Main.RadioButtonAddPreFixB.Checked = True
                       app.Main.RadioButtonAddNone.Checked = True
                   End Sub)
            ' The first byte read back samples the pins still driven 02 by the last series.
            Send(app, "01 02")
            ' With the &H prefix and no delimiter, the bytes are joined with nothing between them.
            Assert.Equal("&HA2&HA1", app.Ui(Function() app.Main.tbRX.Text))
        End Using
    End Sub

    <Fact>
    Public Sub QuotesWithAPrefixAlwaysTakeACommaDelimiter()
        Using app = SyncProgram()
            app.Ui(Sub()
                       app.Main.RadioButtonAddPreFixC.Checked = True
                       app.Main.CheckBoxQuote.Checked = True
                   End Sub)
            Send(app, "01 02")

            ' Quotes wrap the prefixed value, and the delimiter is a comma even though the comma
            ' button was never chosen.
            Assert.Equal("""0xA0"",""0xA1"",", app.Ui(Function() app.Main.tbRX.Text))
        End Using
    End Sub

    <Fact>
    Public Sub TextToolsWorkOnTheirBoxes()
        Using app As New RunningProgram()
            app.Ui(Sub()
                       app.Main.tbTX.Text = "AA 55"
                       ' Select all and copy put "AA 55" on the clipboard before the erase button
                       ' empties the box, and paste then brings the text back.
                       app.Main.cmTxSelectAll.PerformClick()
                       app.Main.cmTxCopy.PerformClick()
                       app.Main.ButtonEraseTx.PerformClick()
                   End Sub)
            Assert.Equal("", app.Ui(Function() app.Main.tbTX.Text))
            app.Ui(Sub() app.Main.cmTxPaste.PerformClick())
            Assert.Equal("AA 55", app.Ui(Function() app.Main.tbTX.Text))

            app.Ui(Sub() app.Main.ButtonEraseRx.PerformClick())
            Assert.Equal("", app.Ui(Function() app.Main.tbRX.Text))

            ' A right click on the send box enables cut and copy only with a selection.
            app.Ui(Sub()
                       ' An empty selection at position 0 leaves nothing to cut or copy.
                       app.Main.tbTX.Select(0, 0)
                       Raise(app.Main.tbTX, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
                   End Sub)
            Assert.False(app.Ui(Function() app.Main.cmTxCopy.Enabled OrElse app.Main.cnTxCut.Enabled))
            Assert.True(app.Ui(Function() app.Main.cmTxPaste.Enabled))

            ' Clicking the send-format label shows a help message that mentions hexadecimal.
            Dim shown = app.Ui(Sub() Raise(app.Main.lbTxDataFormat, "OnClick", EventArgs.Empty))
            Assert.Single(shown)
            Assert.Contains("16 進数", shown(0))
            app.Ui(Sub() Raise(app.Main.lbTxDataFormat, "OnMouseHover", EventArgs.Empty))
            Assert.Equal(Cursors.Hand, app.Ui(Function() app.Main.lbTxDataFormat.Cursor))
        End Using
    End Sub

    ''' <summary>Raises a control's event as the control itself does, through its On... method.</summary>
    Friend Shared Sub Raise(control As Control, method As String, e As EventArgs)
        ' The On method is looked up by name among non-public instance methods with the exact
        ' event-argument type, which picks the right overload; an unknown name makes GetMethod
        ' return Nothing, and Invoke then throws.
        control.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance,
                                    Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

End Class
