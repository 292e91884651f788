' Drives the eight data pins of an FTDI USB device in bit-bang mode from a Windows form. The user
' searches for devices, picks one, picks a bit mode, connects, and then writes or reads pin states
' or exchanges bytes. Find_FTDI fills the device lists. cbFTDI_SelectedIndexChanged fills cbMode
' with the modes for the chip type, and cbMode_SelectedIndexChanged sets BitMode and enables the
' connect buttons. The direction and level radio buttons build the PinMode and OutputSignal masks,
' which WriteBits and WriteBytes hand to the driver through the shared FT_Handle, with each result
' left in FT_Status. Read results go through DisplaySignal to the lamp panel and, while it is
' open, to the Chart form.
Imports System.Threading
Imports System.Runtime.InteropServices

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    '' 受信データの表示形式 (プレフィックス、区切り文字、ダブルクォート)
    Private _PreFixB As Boolean
    ''' <summary>
    ''' _PreFixB and _PreFixC follow the prefix radio buttons. WriteBytes puts &amp;H or 0x in front
    ''' of each received hex byte while the matching flag is True.
    ''' </summary>
    Private _PreFixC As Boolean
    ''' <summary>
    ''' _AddSpace and _AddComma pick the separator after each received byte in WriteBytes. Both are
    ''' ignored while _AddQuote is True, because that option ends each byte with a quote and a comma
    ''' instead.
    ''' </summary>
    Private _AddSpace As Boolean
    Private _AddComma As Boolean
    Private _AddQuote As Boolean

    '' 入力信号のランプに表示する最後の入力データ
    Private _InputSignal As Byte

#Region "イベント処理  手動"

#Region "起動"
    Private Sub MainForm_Load(sender As Object, e As System.EventArgs) _
        Handles MyBase.Load

        Dim n As Integer

        ' FT_SetLatencyTimer accepts 2 to 255 ms. The driver's defaults, 9600 baud and 16 ms, are
        ' selected so that Connect always sends valid values.
        For n = 2 To 255
            ' The items are strings, so cbLatency_SelectedIndexChanged converts the chosen text
            ' back with CByte. The largest item, 255, still fits in a byte.
            cbLatency.Items.Add(n.ToString())
        Next
        ' Selecting by text fires the SelectedIndexChanged handlers when the item exists, which
        ' copy 16 into FT_Latency and 9600 into FT_Current_Baud before the user touches either
        ' box.
        cbLatency.SelectedItem = "16"
        cbBaud.SelectedItem = "9600"

    End Sub
#End Region

#Region "消去"
    ''' <summary>
    ''' WriteBytes appends to tbRX instead of replacing its text. Received text builds up until this
    ''' button or a switch to Sync mode clears it.
    ''' </summary>
    Private Sub ButtonEraseRx_Click(sender As Object, e As System.EventArgs) _
        Handles ButtonEraseRx.Click

        tbRX.Clear()

    End Sub

    Private Sub ButtonEraseTx_Click(sender As Object, e As System.EventArgs) _
        Handles ButtonEraseTx.Click

        tbTX.Clear()

    End Sub
#End Region

#Region "コピー／貼り付け Tx"
    Private Sub cmTxCopy_Click(sender As Object, e As System.EventArgs) _
        Handles cmTxCopy.Click

        tbTX.Copy()

    End Sub

    Private Sub cmTxPaste_Click(sender As Object, e As System.EventArgs) _
        Handles cmTxPaste.Click

        tbTX.Paste()

    End Sub

    Private Sub tbTX_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) _
        Handles tbTX.MouseDown

        ' Before the menu opens on a right click, cut and copy need a selection and paste needs
        ' text on the clipboard.
        If e.Button = MouseButtons.Right Then
            cnTxCut.Enabled = tbTX.SelectionLength > 0
            cmTxCopy.Enabled = tbTX.SelectionLength > 0
            cmTxPaste.Enabled = Clipboard.ContainsText()
        End If

    End Sub
#End Region

#Region "送信データ形式について"
    Private Sub lbTxDataFormat_Click(sender As Object, e As System.EventArgs) _
        Handles lbTxDataFormat.Click

        ' The three formats described here are the ones Get_TxData parses. RadioButtonSpace or
        ' RadioButtonCommma chooses the delimiter, and with neither checked the text is cut into
        ' pairs.
        MsgBox("送信データは 16 進数（00 ～ FF）で入力します。プレフィックスは付けません。" & ControlChars.CrLf & _
               "区切り文字 スペース：例 AA 55 0F" & ControlChars.CrLf & _
               "区切り文字 コンマ：例 AA,55,0F" & ControlChars.CrLf & _
               "区切り文字 なし：2 桁ずつ 例 AA550F", MsgBoxStyle.Information)

    End Sub

    Private Sub lbTxDataFormat_MouseHover(sender As Object, e As System.EventArgs) _
        Handles lbTxDataFormat.MouseHover

        lbTxDataFormat.Cursor = Cursors.Hand

    End Sub
#End Region

#Region "受信データの表示形式"
    ''' <summary>
    ''' One handler for all three buttons keeps both flags current whichever button fires. Choosing
    ''' None clears both flags, so received bytes get no prefix.
    ''' </summary>
    Private Sub RadioButtonAddPreFix_CheckedChanged(sender As Object, e As System.EventArgs) _
        Handles RadioButtonAddPreFixNone.CheckedChanged, RadioButtonAddPreFixB.CheckedChanged, _
                RadioButtonAddPreFixC.CheckedChanged

        _PreFixB = RadioButtonAddPreFixB.Checked
        _PreFixC = RadioButtonAddPreFixC.Checked

    End Sub

    ''' <summary>
    ''' With None selected both flags are False, so WriteBytes writes the hex digits back to back,
    ''' e.g. 0A1B.
    ''' </summary>
    Private Sub RadioButtonAdd_CheckedChanged(sender As Object, e As System.EventArgs) _
        Handles RadioButtonAddNone.CheckedChanged, RadioButtonAddSpace.CheckedChanged, _
                RadioButtonAddComma.CheckedChanged

        _AddSpace = RadioButtonAddSpace.Checked
        _AddComma = RadioButtonAddComma.Checked

    End Sub

    Private Sub CheckBoxQuote_CheckedChanged(sender As Object, e As System.EventArgs) _
        Handles CheckBoxQuote.CheckedChanged

        ' Only WriteBytes reads this flag, when it formats received bytes.
        _AddQuote = CheckBoxQuote.Checked

    End Sub
#End Region

#Region "入出力／出力信号の設定"
    Private Sub PinDirection_CheckedChanged(sender As Object, e As System.EventArgs) _
        Handles _D0_OUT.CheckedChanged, _D1_OUT.CheckedChanged, _D2_OUT.CheckedChanged, _
                _D3_OUT.CheckedChanged, _D4_OUT.CheckedChanged, _D5_OUT.CheckedChanged, _
                _D6_OUT.CheckedChanged, _D7_OUT.CheckedChanged

        ' The three arrays are rebuilt on each call, and index n matches data line Dn in all of
        ' them.
        Dim rbOut() As RadioButton = {_D0_OUT, _D1_OUT, _D2_OUT, _D3_OUT, _D4_OUT, _D5_OUT, _D6_OUT, _D7_OUT}
        Dim rbHi() As RadioButton = {D0_H, D1_H, D2_H, D3_H, D4_H, D5_H, D6_H, D7_H}
        Dim rbLo() As RadioButton = {D0_L, D1_L, D2_L, D3_L, D4_L, D5_L, D6_L, D7_L}
        Dim n As Integer

        ' Each pin's 入力/出力 pair shares one panel, so this runs whenever either button changes.
        ' Bit n of PinMode is 1 while Dn is an output, and only outputs take a Hi/Lo level.
        PinMode = 0
        For n = 0 To 7
            If rbOut(n).Checked Then
                ' Example: with D0 and D3 set as outputs, PinMode becomes 1 Or 8 = &H09.
                PinMode = PinMode Or CByte(1 << n)
            End If
            rbHi(n).Enabled = rbOut(n).Checked
            rbLo(n).Enabled = rbOut(n).Checked
        Next

        ' PinMode is only stored and shown here. It reaches the device as the direction mask the
        ' next time WriteBits or WriteBytes sets the bit mode.
        UpdateStatus()

    End Sub

    Private Sub OutputSignal_CheckedChanged(sender As Object, e As System.EventArgs) _
        Handles D0_H.CheckedChanged, D1_H.CheckedChanged, D2_H.CheckedChanged, D3_H.CheckedChanged, _
                D4_H.CheckedChanged, D5_H.CheckedChanged, D6_H.CheckedChanged, D7_H.CheckedChanged

        Dim rbHi() As RadioButton = {D0_H, D1_H, D2_H, D3_H, D4_H, D5_H, D6_H, D7_H}
        Dim n As Integer

        ' Bit n of OutputSignal is 1 while Dn is set to Hi.
        OutputSignal = 0
        For n = 0 To 7
            If rbHi(n).Checked Then
                ' Example: D1 and D7 at Hi give 2 Or 128 = &H82. The mask counts every checked Hi
                ' button, including those of pins whose buttons are disabled because the pin is an
                ' input.
                OutputSignal = OutputSignal Or CByte(1 << n)
            End If
        Next

        ' Only the display changes here. The new levels reach the pins when WriteBits next runs.
        UpdateStatus()

    End Sub

    Private Sub SignalPanel_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) _
        Handles SignalPanel.Paint

        ' The widths and heights come from the table layout at paint time, so the lamps stay
        ' inside their cells after the panel resizes.
        Dim nWidths() As Integer = SignalPanel.GetColumnWidths()
        Dim nHeights() As Integer = SignalPanel.GetRowHeights()
        Dim x As Integer
        Dim y As Integer
        Dim n As Integer

        ' The 入力信号 column (column 3) gets one lamp per data bit in rows 1 to 8: image 1 (ON)
        ' for High, image 0 (OFF) for Low.
        x = nWidths(0) + nWidths(1) + nWidths(2) + (nWidths(3) - ImageList0.ImageSize.Width) \ 2
        ' Row 0 holds no lamp, so drawing starts at its bottom edge, and each pass adds the height
        ' of the row just drawn.
        y = nHeights(0)
        For n = 0 To 7
            ' Each lamp is centred vertically in its row, and the image index is the bit value
            ' itself. For example, _InputSignal &H05 lights D0 and D2 and leaves the other six
            ' off.
            ImageList0.Draw(e.Graphics, x, y + (nHeights(n + 1) - ImageList0.ImageSize.Height) \ 2, _
                            (_InputSignal >> n) And 1)
            y = y + nHeights(n + 1)
        Next

    End Sub
#End Region

#Region "全選択"
    Private Sub cmTxSelectAll_Click(sender As Object, e As System.EventArgs) _
        Handles cmTxSelectAll.Click

        tbTX.SelectAll()
    End Sub
#End Region

#Region "切り取り Tx"
    Private Sub cnTxCut_Click(sender As Object, e As System.EventArgs) _
        Handles cnTxCut.Click

        tbTX.Cut()

    End Sub
#End Region

#Region "コピー Rx"
    Private Sub cmRxCopy_Click(sender As Object, e As System.EventArgs) _
        Handles cmRxCopy.Click

        tbRX.Copy()

    End Sub
#End Region

#Region "全選択 Rx"
    Private Sub cmRxSelextAll_Click(sender As Object, e As System.EventArgs) _
        Handles cmRxSelextAll.Click

        tbRX.SelectAll()

    End Sub
#End Region

#Region "終了"
    Private Sub mExit_Click(sender As Object, e As System.EventArgs) _
        Handles mExit.Click

        Close()

    End Sub
#End Region

#Region "デバイスの検索"
    Private Sub ButtonFind_Click(sender As Object, e As System.EventArgs) _
        Handles ButtonFind.Click

        ' The button and the menu entry run the same search. It clears both lists and disables the
        ' pin panel before querying the driver again.
        Find_FTDI()

    End Sub

    Private Sub mFind_Click(sender As Object, e As System.EventArgs) _
        Handles mFind.Click

        Find_FTDI()

    End Sub
#End Region

#Region "ドライバの入手"
    Private Sub mGetDriver_Click(sender As Object, e As System.EventArgs) _
        Handles mGetDriver.Click

        Try
            ' Process.Start opens the page with the system's default handler. Any failure lands in
            ' the catch, and its exception text is shown under the page address.
            Process.Start("http://www.ftdichip.com/")
        Catch ex As Exception
            MsgBox("Future Technology Devices International Ltd. のページを読み込めませんでした。" & ControlChars.CrLf & _
                   "http://www.ftdichip.com/" & ControlChars.CrLf & ex.Message)
        End Try

    End Sub
#End Region

#Region "ビット モードの選択"
    Private Sub cbMode_SelectedIndexChanged(sender As Object, e As System.EventArgs) _
        Handles cbMode.SelectedIndexChanged

        LabelDevice.Focus()

        ' Clearing the items in cbFTDI_SelectedIndexChanged can fire this handler with index -1,
        ' and that case is ignored.
        If cbMode.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' All action buttons start disabled. Only the Async and Sync branches below turn Connect
        ' and Disconnect back on, so any other choice leaves the device idle until another mode is
        ' picked.
        ButtonConnect.Enabled = False
        ButtonDisconnect.Enabled = False
        ButtonWriteBits.Enabled = False
        ButtonWriteBytes.Enabled = False
        ButtonReadBits.Enabled = False
        ButtonReadBytes.Enabled = False

        Dim ptClient As Point
        Dim ptScreen As Point
        Dim sMode As String = cbMode.SelectedItem.ToString()

        ' Items starting with * are listed by cbFTDI_SelectedIndexChanged but are not used here.
        ' BitMode 0 makes UpdateStatus show Unknown and makes every read/write dispatcher do
        ' nothing. None of the later StartsWith checks match such an item, because its text starts
        ' with *.
        If sMode.StartsWith("*") Then
            MsgBox(sMode & " はこのソフトでは利用していません。", MsgBoxStyle.Information)
            BitMode = 0
        End If

        ' BitMode holds the value later passed as the driver's mode argument: 1 for asynchronous
        ' bit bang and 4 for synchronous bit bang.
        If sMode.StartsWith("Async") Then
            BitMode = 1
            ButtonConnect.Enabled = True
            ButtonDisconnect.Enabled = True
            D0_H.Checked = True
            D0_L.Checked = True
        End If

        If sMode.StartsWith("MPSSE") Then
            BitMode = 2
        End If

        If sMode.StartsWith("Sync") Then
            BitMode = 4
            ButtonConnect.Enabled = True
            ButtonDisconnect.Enabled = True
            ' Sync mode starts with empty send and receive boxes, because WriteBytes appends each
            ' run's result to tbRX.
            tbTX.Clear()
            tbRX.Clear()
        End If

        If sMode.StartsWith("MCU") Then
            BitMode = 8
        End If

        If sMode.StartsWith("Fast") Then
            BitMode = 16
        End If

        If sMode.StartsWith("CBUS") Then
            BitMode = FT_BITMODE_CBUS_BITBANG
        End If

        If sMode.StartsWith("Single") Then
            BitMode = FT_BITMODE_SYNC_FIFO
        End If

        ' This clears the yellow highlight set by cbFTDI_SelectedIndexChanged now that a mode has
        ' been chosen.
        lbSelectBitMode.BackColor = SystemColors.Control

        '' 接続ボタンの上にカーソルを移動
        ptClient = ButtonConnect.ClientRectangle.Location
        ptScreen = ButtonConnect.PointToScreen(ptClient)
        ' The pointer moves 51 and 15 pixels in from the Connect button's top-left corner so that
        ' it rests over the button for the next step.
        System.Windows.Forms.Cursor.Position = New Point(ptScreen.X + 51, ptScreen.Y + 15)
        UpdateStatus()

    End Sub
#End Region

#Region "ボーレート／レイテンシーの選択"
    Private Sub cbBaud_SelectedIndexChanged(sender As Object, e As System.EventArgs) _
        Handles cbBaud.SelectedIndexChanged

        If cbBaud.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' The items are numeric text, so CInt reads them directly. FT_Current_Baud reaches the
        ' driver only in OpenDevice, so a change while connected takes effect at the next connect.
        FT_Current_Baud = CInt(cbBaud.SelectedItem.ToString())

    End Sub

    Private Sub cbLatency_SelectedIndexChanged(sender As Object, e As System.EventArgs) _
        Handles cbLatency.SelectedIndexChanged

        If cbLatency.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' As with the baud rate, the latency is sent only by OpenDevice, so it applies from the
        ' next connect.
        FT_Latency = CByte(cbLatency.SelectedItem.ToString())

    End Sub
#End Region

#Region "デバイスの選択"
    Private Sub cbFTDI_MouseHover(sender As Object, e As System.EventArgs) _
        Handles cbFTDI.MouseHover

        cbFTDI.BackColor = Color.Lavender

    End Sub

    Private Sub cbFTDI_SelectedIndexChanged(sender As Object, e As System.EventArgs) _
        Handles cbFTDI.SelectedIndexChanged

        If cbFTDI.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' The mode list is rebuilt for each device selection, which also drops any earlier mode
        ' choice.
        cbMode.Items.Clear()

        Dim n As Integer
        Dim sItem As String = cbFTDI.SelectedItem.ToString()

        LabelDevice.Focus()

        ' The position in cbFTDI is used as the driver's device index. This works because
        ' Find_FTDI adds one item per index, in order, and ListBox is kept on the same row.
        FT_DeviceIndex = cbFTDI.SelectedIndex
        ListBox.SelectedIndex = cbFTDI.SelectedIndex

        ' Chip types are recognised by substrings of the text Find_FTDI built. Unknown, AX and AM
        ' types stop here with cbMode left empty and the pin panel unchanged.
        If sItem.Contains("Unknown") Then
            MsgBox("この機種は Bit Bang モードをサポートしていません。", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If sItem.Contains("AX") Then
            MsgBox("この機種は Bit Bang モードをサポートしていません。", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If sItem.Contains("AM") Then
            MsgBox("この機種は Bit Bang モードをサポートしていません。", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' For FT232R/FT245R devices Find_FTDI lists only the device description, so the 245R and
        ' 232R checks below match text that comes from the description rather than from FT_Type.
        If sItem.Contains("BM") Then
            cbMode.Items.Add("Asynchronous Bit Bang Mode")
        End If

        If sItem.Contains("245R") Then
            cbMode.Items.Add("Asynchronous Bit Bang Mode")
            cbMode.Items.Add("Synchronous Bit Bang Mode")
        End If

        If sItem.Contains("232R") Then
            cbMode.Items.Add("Asynchronous Bit Bang Mode")
            cbMode.Items.Add("Synchronous Bit Bang Mode")
            cbMode.Items.Add("*CBUS Bit Bang")
        End If

        ' Or evaluates both sides. The type texts FT2232D/C, FT2232H, FT4232H and FT232H each
        ' contain one of these substrings, so all of them get the two bit-bang modes plus the four
        ' starred entries.
        If sItem.Contains("232D/C") Or sItem.Contains("232H") Then
            cbMode.Items.Add("Asynchronous Bit Bang Mode")
            cbMode.Items.Add("Synchronous Bit Bang Mode")
            cbMode.Items.Add("*MPSSE Mode")
            cbMode.Items.Add("*MCU Host Bus Emulation Mode")
            cbMode.Items.Add("*Fast Opto-Isolated Serial Mode")
            cbMode.Items.Add("*Single Channel Syncronous 245 FIFO Mode")
        End If

        ' The pin panel is enabled only here and is disabled again by each Find_FTDI, so pins can
        ' be set only after a device with listed modes has been chosen.
        SignalPanel.Enabled = True

        cbFTDI.BackColor = Color.Lavender
        lbSelectBitMode.BackColor = Color.Yellow
        MsgBox("Bit モードを選択してください。", MsgBoxStyle.Information)
        ' Blinks the label four times at 250 ms per half cycle, about two seconds in all. DoEvents
        ' lets each colour repaint while Sleep blocks the UI thread, and it also lets other input
        ' be handled during the blink.
        For n = 0 To 3
            Thread.Sleep(250)
            Application.DoEvents()
            lbSelectBitMode.BackColor = SystemColors.Control
            Thread.Sleep(250)
            Application.DoEvents()
            lbSelectBitMode.BackColor = Color.Yellow
        Next n

        ' Connect stays off until cbMode_SelectedIndexChanged enables it for Async or Sync.
        ButtonConnect.Enabled = False
        ButtonDisconnect.Enabled = True

    End Sub
#End Region

#Region "接続／切断"
    Private Sub ButtonConnect_Click(sender As Object, e As System.EventArgs) _
        Handles ButtonConnect.Click

        ' On failure OpenDevice has already shown its message and closed any half-opened handle,
        ' so the buttons are left as they were.
        If OpenDevice() = False Then
            Exit Sub
        End If

        ButtonWriteBits.Enabled = True
        ButtonWriteBytes.Enabled = True
        ButtonReadBits.Enabled = True

        ' Read Bytes is offered only in Async mode, where ButtonReadBytes_Click reads the pin
        ' states through ReadBits.
        If BitMode = 1 Then
            ButtonReadBytes.Enabled = True
        End If

        ' Connect and Disconnect swap visibility, so while connected only Disconnect shows.
        ButtonConnect.Visible = False
        ButtonDisconnect.Visible = True

    End Sub

    Private Sub ButtonDisconnect_Click(sender As Object, e As System.EventArgs) _
        Handles ButtonDisconnect.Click

        ' If the close fails, the read/write buttons stay enabled and Connect stays hidden.
        If CloseDevice() = False Then
            Exit Sub
        End If

        ButtonWriteBits.Enabled = False
        ButtonWriteBytes.Enabled = False
        ButtonReadBits.Enabled = False
        ButtonReadBytes.Enabled = False

        ButtonConnect.Visible = True
        ButtonDisconnect.Visible = False

    End Sub
#End Region

#Region "読み書き"
    Private Sub ButtonWriteBits_Click(sender As Object, e As System.EventArgs) _
        Handles ButtonWriteBits.Click

        ' BitMode picks the action. Only 1 writes the pins, 4 shows a notice, and 2, 3 or any
        ' other value does nothing.
        Select Case BitMode
            Case 1
                WriteBits()
            Case 4
                MsgBox("Synchronous Bit Bang モードには対応していません。" & ControlChars.CrLf & _
                       "Aynchronous Bit Bang モードを選択してください。", MsgBoxStyle.Information)
            Case 2, 3
                Exit Sub
            Case Else
                Exit Sub
        End Select

    End Sub

    Private Sub ButtonReadBits_Click(sender As Object, e As System.EventArgs) _
        Handles ButtonReadBits.Click

        ' Same dispatch as ButtonWriteBits_Click, with ReadBits run for BitMode 1.
        Select Case BitMode
            Case 1
                ReadBits()
            Case 4
                MsgBox("Synchronous Bit Bang モードには対応していません。" & ControlChars.CrLf & _
                       "Aynchronous Bit Bang モードを選択してください。", MsgBoxStyle.Information)
            Case 2, 3
                Exit Sub
            Case Else
                Exit Sub
        End Select

    End Sub

    Private Sub ButtonWriteBytes_Click(sender As Object, e As System.EventArgs) _
        Handles ButtonWriteBytes.Click

        ' In Async mode this button writes the pin levels just as Write Bits does. In Sync mode it
        ' sends the hex bytes from tbTX and reads back the same number of bytes.
        Select Case BitMode
            Case 1
                WriteBits()
            Case 4
                WriteBytes()
            Case 2, 3
                Exit Sub
            Case Else
                Exit Sub
        End Select

    End Sub

    Private Sub ButtonReadBytes_Click(sender As Object, e As System.EventArgs) _
        Handles ButtonReadBytes.Click

        ' BitMode 4 matches its own case and does nothing, so only Async mode reads here.
        Select Case BitMode
            Case 1
                ReadBits()
            Case 4
            Case 2, 3
                Exit Sub
            Case Else
                Exit Sub
        End Select

    End Sub
#End Region

#End Region

#Region "チャート"


    ''' <summary>
    ''' チャートの表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ButtonDisplayChart_Click(sender As System.Object, e As System.EventArgs) _
        Handles ButtonDisplayChart.Click

        Try

            Chart.Show()
            ' The main form stays disabled after Show returns, blocking input here while the chart
            ' is on screen.
            Me.Enabled = False

        Catch ex As Exception
            MsgBox("チャートの表示ができませんでした。", _
                   MsgBoxStyle.Critical)
        End Try

    End Sub

#End Region

#Region "デバイスの検索"
    ''' <summary>
    ''' FTDデバイスをさがす
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Find_FTDI() As Boolean

        cbFTDI.BackColor = Color.Lavender
        lbSelectBitMode.BackColor = SystemColors.Control

        ' Both lists are cleared first, so each search rebuilds them from index 0 and any earlier
        ' selection is lost.
        ListBox.Items.Clear()
        cbFTDI.Items.Clear()
        SignalPanel.Enabled = False
        Try
            ' A P/Invoke call into an absent DLL throws instead of returning a status, so the
            ' catch reports the missing driver library.
            FT_Status = Get_FTDevice_Count()
        Catch ex As Exception
            MsgBox("FTD2XX.DLL が見つかりません！" & ControlChars.CrLf & _
                   "FTDIデバイスのドライバをインストールしてください。", MsgBoxStyle.Critical)
            Return False
        End Try

        If FT_Status <> 0 Then
            MsgBox("FTDIデバイスの情報を照会できませんでした。", MsgBoxStyle.Information)
            Return False
        End If

        Dim nCount As Integer
        Dim sDisp As String
        Dim n As Integer

        If FT_Device_Count > 0 Then
            cbFTDI.Text = "選択してください"
            cbFTDI.Enabled = True
            ' Each index from 0 to count - 1 is queried. Get_USB_Device_Info leaves its result in
            ' the shared FT_Description, FT_Serial_Number and FT_Type fields, which are read right
            ' after.
            For nCount = 0 To FT_Device_Count - 1

                Get_USB_Device_Info(nCount)

                MyDeviceDescription = FT_Description
                MySerialNumber = FT_Serial_Number

                ' Two-digit indexes get one fewer leading space, so the numbers end in the same
                ' column of ListBox, e.g. five spaces then 3, and four spaces then 12.
                If nCount > 9 Then
                    sDisp = "    "
                Else
                    sDisp = "     "
                End If

                ' FT232R/FT245R devices are listed by description alone. Other types show the type
                ' followed by the description in parentheses, e.g. 1 : FT2232H (description).
                If FT_Type = "FT232R/FT245R" Then
                    ListBox.Items.Add(sDisp & nCount.ToString() & "  " & MyDeviceDescription)
                    cbFTDI.Items.Add(nCount.ToString() & " : " & MyDeviceDescription)
                Else
                    ListBox.Items.Add(sDisp & nCount.ToString() & "  " & FT_Type & " (" & MyDeviceDescription & ")")
                    cbFTDI.Items.Add(nCount.ToString() & " : " & FT_Type & " (" & MyDeviceDescription & ")")
                End If
            Next
        Else
            cbFTDI.Text = "利用できません"
            cbFTDI.Enabled = False
            MsgBox("FTDIデバイスが見つかりません。", MsgBoxStyle.Exclamation)
            Return False
        End If

        LabelDevice.Focus()

        ' A single device is selected automatically, which runs cbFTDI_SelectedIndexChanged and
        ' moves straight on to the mode prompt. With several devices, the user is prompted by a
        ' yellow blink instead.
        If FT_Device_Count = 1 Then
            cbFTDI.SelectedIndex = 0
            ListBox.SelectedIndex = 0
        End If

        If FT_Device_Count > 1 Then
            cbFTDI.BackColor = Color.Yellow
            MsgBox("デバイスを選択してください。", MsgBoxStyle.Information)
            ' Three blinks of 500 ms each, about 1.5 seconds, with DoEvents letting each colour
            ' paint.
            For n = 0 To 2
                Thread.Sleep(250)
                Application.DoEvents()
                cbFTDI.BackColor = Color.Lavender
                Thread.Sleep(250)
                Application.DoEvents()
                cbFTDI.BackColor = Color.Yellow
            Next n
        End If

    End Function
#End Region

#Region "FTデバイスに接続するときのもろもろの呼び出し"

    ''' <summary>
    ''' FTデバイスのドライバをロードする
    ''' </summary>
    ''' <returns></returns> 
    ''' <remarks></remarks>
    Private Function OpenDevice() As Boolean

        ' The steps run in this order: open, baud rate, latency. A failure after the open closes
        ' the handle again and returns False with DeviceOpened False.
        FT_Status = Open_USB_Device_By_Index(FT_DeviceIndex)
        If FT_Status <> 0 Then
            MsgBox("デバイス を開くことができませんでした。" & _
                   "デバイス インデックス = " & FT_DeviceIndex.ToString, _
                   MsgBoxStyle.Exclamation)
            Return False
        End If


        FT_Status = Set_USB_Device_Baud_Rate()
        If FT_Status <> 0 Then

            MsgBox("ボーレート を設定することができませんでした。" & _
                   "ボーレート = " & FT_Current_Baud.ToString, _
                    MsgBoxStyle.Exclamation)
            Close_USB_Device()
            Return False
        End If

        FT_Status = Set_USB_Device_Latency_Timer()
        If FT_Status <> 0 Then
            MsgBox("レイテンシー タイマー を設定することができませんでした。" & _
                   "遅延時間 = " & FT_Latency.ToString, _
                   MsgBoxStyle.Exclamation)
            Close_USB_Device()
            Return False
        End If

        ' No bit mode is set here, because WriteBits and WriteBytes set it on each use.
        ' DeviceOpened tells CloseDevice whether the pins must be returned to inputs before the
        ' handle closes.
        DeviceOpened = True

        ButtonWriteBits.Enabled = True
        ButtonWriteBytes.Enabled = True
        ButtonReadBits.Enabled = True

        If BitMode = 1 Then
            ButtonReadBytes.Enabled = True
        End If

        Return True
    End Function

    Private Function CloseDevice() As Boolean

        If DeviceOpened = True Then

            ' Before closing, the pins are switched to inputs (mask 0, mode 1), a 0 is written,
            ' and the bit mode is reset. If any of these steps fails, control jumps to
            ' CloseBitMode, and the device is still reset and closed.
            FT_Status = Set_USB_Device_Bit_Mode(0, 1)
            If FT_Status <> 0 Then
                MsgBox("ビット モード を設定することができませんでした（" & _
                       Dec2Hex(BitMode, 2) & "h）。", _
                       MsgBoxStyle.Exclamation)
                GoTo CloseBitMode
            End If

            FT_Status = Write_Data_Bits(0, 1)
            If FT_Status <> 0 Then
                MsgBox("ビット データ " & Dec2Hex(OutputSignal, 2) & "h を書き込むことができませんでした。", MsgBoxStyle.Exclamation)
                GoTo CloseBitMode
            End If

            FT_Status = Set_USB_Device_Bit_Mode(0, 0)
            If FT_Status <> 0 Then
                MsgBox("ビット モード をリセットすることができませんでした（Rsset）。", MsgBoxStyle.Exclamation)
                GoTo CloseBitMode
            End If

        End If

' Every path reaches this label: directly when DeviceOpened is False, or after the bit-mode steps
' either finish or fail. The reset's status is replaced by the close's status below.
CloseBitMode:
        Reset_USB_Device()

        FT_Status = Close_USB_Device()
        If FT_Status <> 0 Then
            MsgBox("デバイスを閉じれませんでした。", MsgBoxStyle.Exclamation)
            Return False
        End If

        ' DeviceOpened is cleared only when the close succeeds. A failed close returns False with
        ' the flag still set.
        DeviceOpened = False
        Return True

    End Function

#End Region

#Region "バイト単位データの操作等"

    ''' <summary>
    ''' ビット モード、入出力、出力の表示を更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateStatus()

        ' Only BitMode 1 and 4 have names. The 0 set for starred modes, and any other value, shows
        ' as Unknown.
        Select Case BitMode
            Case 1
                lbBitMode.Text = "Bit モード：Async"
            Case 4
                lbBitMode.Text = "Bit モード：Sync"
            Case Else
                lbBitMode.Text = "Bit モード：Unknown"
        End Select

        ' The direction, level and mode handlers all call this, so both mask labels refresh after
        ' every change.
        lbPinMode.Text = "入出力: " & Dec2Hex(PinMode, 2) & "h"
        lbOutput.Text = "出力: " & Dec2Hex(OutputSignal, 2) & "h"

    End Sub

    ''' <summary>
    ''' 入力信号のランプを表示し、チャートが開いていれば再描画する
    ''' </summary>
    ''' <param name="byData"></param>
    ''' <remarks></remarks>
    Private Sub DisplaySignal(ByVal byData As Byte)

        ' Storing the byte and then invalidating makes SignalPanel_Paint redraw all eight lamps
        ' from _InputSignal.
        _InputSignal = byData
        SignalPanel.Invalidate()

        ' OpenForms is looked up by form name, so Draw_Graph runs only while a form named Chart is
        ' open.
        If Application.OpenForms("Chart") IsNot Nothing Then
            Chart.Draw_Graph()
        End If

    End Sub

    ''' <summary>
    ''' 送信データを FT_Out_Buffer に取得する
    ''' </summary>
    ''' <param name="nDataBytes">送信バイト数</param>
    ''' <returns>送信データを読み取れたとき True</returns>
    ''' <remarks></remarks>
    Private Function Get_TxData(ByRef nDataBytes As Integer) As Boolean

        ' Leading and trailing blanks are trimmed, so text made only of spaces counts as empty.
        Dim sText As String = tbTX.Text.Trim()
        Dim sItems() As String
        Dim n As Integer

        If sText = "" Then
            MsgBox("送信データを入力してください。", MsgBoxStyle.Exclamation)
            Return False
        End If

        ' The delimiter chosen beside 送信データ形式について splits the text; with なし every two
        ' hex digits make one byte.
        If RadioButtonSpace.Checked Then
            ' RemoveEmptyEntries lets several spaces separate two bytes, so "AA  55" gives two
            ' items.
            sItems = sText.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        ElseIf RadioButtonCommma.Checked Then
            ' Comma splitting keeps empty items, so "AA,,55" yields an empty item that fails the
            ' hex check below.
            sItems = sText.Split(","c)
        Else
            ' Without a delimiter the text is cut into pairs. An odd length leaves a one-digit
            ' last item, e.g. "AA5" gives AA and 5, and 5 parses as &H05.
            ReDim sItems((sText.Length + 1) \ 2 - 1)
            For n = 0 To sItems.Length - 1
                sItems(n) = Mid(sText, n * 2 + 1, 2)
            Next
        End If

        ' The output buffer is sized to one byte per item before parsing, so a parse failure
        ' returns False with the buffer partly filled.
        ReDim FT_Out_Buffer(sItems.Length - 1)
        For n = 0 To sItems.Length - 1
            ' Trim removes spaces around comma-separated items, which the hex style would reject.
            ' AllowHexSpecifier takes digits only, without a 0x or &H prefix, and values above FF
            ' fail, so "1FF" is refused.
            If Not Byte.TryParse(sItems(n).Trim(), Globalization.NumberStyles.AllowHexSpecifier, _
                                 Nothing, FT_Out_Buffer(n)) Then
                MsgBox("送信データ「" & sItems(n) & "」は 16 進数の 1 バイト（00 ～ FF）ではありません。", _
                       MsgBoxStyle.Exclamation)
                Return False
            End If
        Next

        ' The read buffer gets the same size, since each written byte gives one byte back.
        ReDim FT_In_Buffer(sItems.Length - 1)
        ' nDataBytes returns to the caller through ByRef and is set only when every item parsed.
        nDataBytes = sItems.Length
        Return True

    End Function

    ''' <summary>
    ''' １バイト 分の ビット データ の書き込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub WriteBits()

        Try
            ' The mode is first reset with mask 0 and mode 0, then set to async bit bang with
            ' PinMode as the direction mask. Only then is OutputSignal written, so the new
            ' directions apply before the level byte arrives.
            FT_Status = Set_USB_Device_Bit_Mode(0, 0)
            If FT_Status <> 0 Then
                MsgBox("ビット モード をリセットすることができませんでした（Rsset）。", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' Mode 1 is passed here whatever BitMode holds. Both dispatchers call this routine
            ' only when BitMode is 1.
            FT_Status = Set_USB_Device_Bit_Mode(PinMode, 1)
            If FT_Status <> 0 Then
                MsgBox("ビット モード を設定することができませんでした（" & _
                       Dec2Hex(BitMode, 2) & "h）。", _
                       MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' A write count of 1 sends just the OutputSignal byte, which sets the level of every
            ' output pin at once.
            FT_Status = Write_Data_Bits(OutputSignal, 1)
            If FT_Status <> 0 Then
                MsgBox("ビット データ " & Dec2Hex(OutputSignal, 2) & "h を書き込むことができませんでした。", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("ビット データ " & "の書き込みで例外エラーが起きました。" & ControlChars.CrLf & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' １バイト 分の ビット データ の読み込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReadBits()

        Dim byData As Byte
        Dim sRXdata As String

        Try

            ' FT_GetBitMode puts the current pin states into byData without writing anything
            ' first, so input and output pins are both sampled.
            FT_Status = FT_GetBitMode(FT_Handle, byData)
            If FT_Status <> 0 Then
                MsgBox("ビット モード を取得することができませんでした（" & _
                    Dec2Hex(BitMode, 2) & "h）。", _
                    MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' The hex text replaces tbRX's content, while WriteBytes appends to it.
            sRXdata = Dec2Hex(byData, 2)
            lbInput.Text = "入力: " & sRXdata & "h"
            tbRX.Text = sRXdata

            '' チャート
            DisplaySignal(byData)

        Catch ex As Exception
            MsgBox("ビット データ " & "の取得で例外エラーが起きました。" & ControlChars.CrLf & _
                    ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' １バイト分のデータの書き込みと読み込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub WriteBytes()

        Dim nDataBytes As Integer ''送受信バイト数
        Dim s As String
        Dim p As Integer

        Try

            ' Unlike WriteBits, this passes BitMode itself as the mode. ButtonWriteBytes_Click
            ' calls it only in case 4, so that value is 4 here.
            FT_Status = Set_USB_Device_Bit_Mode(PinMode, BitMode)
            If FT_Status <> 0 Then
                MsgBox("ビット モード を設定することができませんでした（" & _
                       Dec2Hex(BitMode, 2) & "h）。", _
                       MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            '' データを取得
            '' 送受信バイト数 nDataBytes 取得
            If Get_TxData(nDataBytes) = False Then
                Exit Sub
            End If

            ' Both driver queues are emptied before the write, so the bytes read back come from
            ' this exchange and not from earlier traffic.
            Purge_USB_Device_In()
            Purge_USB_Device_Out()

            '' 出力
            FT_Status = Write_Data_Bytes(nDataBytes)
            If FT_Status <> 0 Then
                MsgBox("バイト データ " & "を書き込むことができませんでした。", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            '' 入力
            FT_Status = Read_Data_Bytes(nDataBytes)
            ' The read asks for nDataBytes bytes into FT_In_Buffer, which Get_TxData sized to
            ' match the write: one byte back for each byte sent.
            If FT_Status <> 0 Then
                MsgBox("バイト データ " & "を読み取ることができませんでした。", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' Array assignment shares the array, so DataBuffer and FT_In_Buffer refer to the same
            ' bytes until Get_TxData allocates a new FT_In_Buffer.
            DataBuffer = FT_In_Buffer

            '' １入力分のビットデータを求める
            ReDim D(7, nDataBytes - 1)
            ' Each received byte is split into bits by Get_BitData. Only the last byte updates the
            ' input label and the lamps.
            For p = 0 To nDataBytes - 1
                Call Get_BitData(FT_In_Buffer(p), p)
                If p = nDataBytes - 1 Then
                    lbInput.Text = "入力: " & Dec2Hex(FT_In_Buffer(p), 2) & "h"

                    '' グラフの描画とチャートのデータ更新
                    DisplaySignal(FT_In_Buffer(p))
                End If

                ' Example: with the hex text 3C, the 0x prefix and the comma separator give 0x3C,.
                ' With quotes on, the result is "0x3C", whatever the separator buttons say.
                s = Dec2Hex(FT_In_Buffer(p), 2)
                If _PreFixB Then
                    s = "&H" & s
                End If

                If _PreFixC Then
                    s = "0x" & s
                End If

                If _AddQuote Then
                    s = Chr(34) & s & Chr(34) & ","
                Else
                    If _AddSpace Then
                        s = s & " "
                    End If
                    If _AddComma Then
                        s = s & ","
                    End If
                End If
                ' Text is appended without line breaks, so repeated runs join into one long line.
                tbRX.Text = tbRX.Text & s
            Next

            MsgBox(nDataBytes.ToString & " バイト分の " & "データ を送受信しました。", MsgBoxStyle.Information)

        Catch ex As Exception
            MsgBox("バイト データ " & "の読み書きで例外エラーが起きました。" & ControlChars.CrLf & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' 読み込んだ１バイトのデータをビット毎に取り出す
    ''' </summary>
    ''' <param name="byData"></param>
    ''' <param name="nNumber"></param>
    ''' <remarks></remarks>
    Private Sub Get_BitData(ByVal byData As Byte, ByVal nNumber As Integer)

        Dim p As Integer

        ' Bit p of byData goes to position (p, nNumber), so &H05 stores 1, 0, 1, 0, 0, 0, 0, 0 for
        ' p = 0 to 7. WriteBytes sizes the target for p 0 to 7 and nNumber 0 to nDataBytes - 1
        ' before the first call.
        For p = 0 To 7
            D(p, nNumber) = (byData >> p) And 1
        Next

    End Sub

#End Region

#Region "FTDI ドライバの呼び出し"

    ''' <summary>
    ''' 接続されているデバイスの数を取得
    ''' </summary>
    Private Function Get_FTDevice_Count() As Integer

        Dim sBuffer As String = vbNullChar

        ' With FT_LIST_NUMBER_ONLY the driver writes the device count into FT_Device_Count. The
        ' status is returned and also left in FT_Status for Find_FTDI.
        FT_Status = FT_GetNumberOfDevices(FT_Device_Count, sBuffer, FT_LIST_NUMBER_ONLY)
        Return FT_Status

    End Function

    ''' <summary>
    ''' デバイスの情報を取得
    ''' </summary>
    Private Function Get_USB_Device_Info(ByVal iDevice As Integer) As Integer

        Dim nID As Integer
        Dim nType As Integer
        Dim sDescription As String
        ' Space-filled buffers of 16 and 64 characters receive the serial number and description.
        ' The text is then cut at the first null the driver leaves in each.
        Dim sSerial As String = Space(16)
        Dim hDevice As IntPtr

        sDescription = Space(64)

        ' This opens and closes each device through a handle of its own, so the handle of a
        ' connected device stays in FT_Handle. If the open or the query fails,
        ' FT_Description, FT_Serial_Number and FT_Type keep the values of the previous device.
        FT_Status = FT_OpenByIndex(iDevice, hDevice)
        If FT_Status = 0 Then

            Dim sID As String

            FT_Status = FT_GetDeviceInfo(hDevice, nType, nID, sSerial, sDescription, 0)
            If FT_Status = 0 Then

                ' InStr finds the first null and Left keeps what comes before it, so ABC followed
                ' by a null gives ABC.
                FT_Serial_Number = Strings.Left(sSerial, InStr(1, sSerial, vbNullChar) - 1)
                FT_Description = Strings.Left(sDescription, InStr(1, sDescription, vbNullChar) - 1)

                ' The numeric type becomes the text Find_FTDI displays and
                ' cbFTDI_SelectedIndexChanged matches on. Type 3 and any unlisted value become
                ' Unknown, which that handler rejects.
                Select Case nType
                    Case 0
                        FT_Type = "FT232/FT245BM"
                    Case 1
                        FT_Type = "FT232/FT245AM"
                    Case 2
                        FT_Type = "FT8U100AX"
                    Case 3
                        FT_Type = "Unknown"
                    Case 4
                        FT_Type = "FT2232D/C"
                    Case 5
                        FT_Type = "FT232R/FT245R"
                    Case 6
                        FT_Type = "FT2232H"
                    Case 7
                        FT_Type = "FT4232H"
                    Case 8
                        FT_Type = "FT232H"
                    Case Else
                        FT_Type = "Unknown"
                End Select

                ' The ID is padded with leading zeros to eight hex digits, e.g. &H1A2B becomes
                ' 00001A2B.
                sID = Hex(nID)
                Do While Len(sID) < 8
                    sID = "0" & sID
                Loop
                FT_VID_PID = sID

            End If
            ' The temporary handle is closed whether or not the info query succeeded.
            FT_Close(hDevice)
        End If

    End Function

    ''' <summary>
    ''' デバイスの説明を取得
    ''' </summary>
    Private Function Get_FTDevice_Description(ByVal DeviceIndex As Integer) As Integer

        Dim sDescription As String = Space(64)

        ' FT_Description changes only when the status is 0. Otherwise it keeps the value from the
        ' previous query.
        FT_Status = FT_GetDeviceString(DeviceIndex, sDescription, &H40000002)
        If FT_Status = 0 Then
            FT_Description = Strings.Left(sDescription, InStr(1, sDescription, vbNullChar) - 1)
        End If

    End Function

    ''' <summary>
    ''' デバイスのシリアル番号を取得
    ''' </summary>
    Public Function Get_FTDevice_SerialNumber(ByVal DeviceIndex As Integer) As Integer

        Dim sSerial As String = Space(16)

        ' As with the description, FT_Serial_Number changes only on a zero status and is cut at
        ' the first null.
        FT_Status = FT_GetDeviceString(DeviceIndex, sSerial, &H40000001)
        If FT_Status = 0 Then
            FT_Serial_Number = Strings.Left(sSerial, InStr(1, sSerial, vbNullChar) - 1)
        End If

    End Function

    Public Function Set_USB_Device_Baud_Rate() As Integer

        ' Each wrapper of this form stores the status in FT_Status and also returns it, so callers
        ' can test either.
        FT_Status = FT_SetBaudRate(FT_Handle, FT_Current_Baud)
        Return FT_Status

    End Function

    Private Function Set_USB_Device_Latency_Timer() As Integer

        FT_Status = FT_SetLatencyTimer(FT_Handle, FT_Latency)
        Return FT_Status

    End Function

    Private Function Get_USB_Device_Bit_Mode(ByVal Mask As Byte) As Integer

        FT_Status = FT_GetBitMode(FT_Handle, Mask)

    End Function

    Private Function Set_USB_Device_Bit_Mode(ByVal Mask As Byte, ByVal Enable As Byte) As Integer

        ' Mask sets the pin directions bit by bit, with 1 for output, and Enable is the mode
        ' value, e.g. (PinMode, 1) for async bit bang and (0, 0) to reset.
        FT_Status = FT_SetBitMode(FT_Handle, Mask, Enable)
        Return FT_Status

    End Function

    Private Function Open_USB_Device_By_Index(ByVal DeviceIndex As Integer) As Integer

        ' The opened handle goes into the shared FT_Handle, which the later baud, latency,
        ' bit-mode, read, write and close calls all use.
        FT_Status = FT_OpenByIndex(DeviceIndex, FT_Handle)
        Return FT_Status

    End Function

    Private Function Write_Data_Bytes(ByVal Write_Count As Integer) As Integer

        Dim nWritten As Integer

        FT_Status = FT_Write_Bytes(FT_Handle, FT_Out_Buffer(0), Write_Count, nWritten)
        Return FT_Status

    End Function

    Private Function Write_Data_Bits(ByVal bytData As Byte, ByVal Write_Count As Integer) As Byte

        Dim nWritten As Integer

        FT_Status = FT_Write_Bytes(FT_Handle, bytData, Write_Count, nWritten)
        Return CByte(FT_Status)

    End Function

    Private Function Read_Data_Bytes(ByVal Read_Count As Integer) As Integer

        Dim nRead As Integer

        FT_Status = FT_Read_Bytes(FT_Handle, FT_In_Buffer(0), Read_Count, nRead)
        Return FT_Status

    End Function

    Private Function Read_Data_Bits(ByRef bytData As Byte, ByVal Read_Count As Integer) As Byte

        Dim nRead As Integer

        FT_Status = FT_Read_Bytes(FT_Handle, bytData, Read_Count, nRead)

    End Function

    Private Function FT_Reset() As Boolean

        ' A failed reset returns False before anything is purged. On success both driver queues
        ' are cleared.
        FT_Status = FT_ResetDevice(FT_Handle)
        If FT_Status <> 0 Then
            Return False
        End If

        Purge_USB_Device_In()
        Purge_USB_Device_Out()

        Return True

    End Function

    Private Function Reset_USB_Device() As Integer

        FT_Status = FT_ResetDevice(FT_Handle)

    End Function

    Private Function Purge_USB_Device_Out() As Integer

        ' Purge mask 1 is the driver's receive-queue purge.
        FT_Status = FT_Purge(FT_Handle, 1)

    End Function

    Private Function Purge_USB_Device_In() As Integer

        ' Purge mask 2 is the driver's transmit-queue purge.
        FT_Status = FT_Purge(FT_Handle, 2)

    End Function

    Private Function Close_USB_Device() As Integer

        ' Closes the shared handle. FT_Handle keeps its value afterwards, so DeviceOpened is what
        ' records that the device is closed.
        FT_Status = FT_Close(FT_Handle)
        Return FT_Status

    End Function

#End Region

End Class
