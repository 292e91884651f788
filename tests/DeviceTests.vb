''' <summary>Jobs 2 to 6: find, choose and connect a device through the FTDI stand-in.</summary>
Public Class DeviceTests

    ''' <summary>
    ''' Two entries separated by ';', each made of comma fields that begin with the chip type and
    ''' then the description; the tests expect type 6 to be listed as FT2232H and type 1 as
    ''' FT232/FT245AM.
    ''' </summary>
    Private Const TwoDevices As String = "6,Dual RS232-HS A,FT100001,04036010;1,USB Serial,AM000001,04036001"

    <Fact>
    Public Sub FindListsTheOneDeviceAndSelectsItAtOnce()
        Using app As New RunningProgram()
            Dim shown = app.Ui(Sub() app.Main.ButtonFind.PerformClick())

            ' The default setting lists one device: ListBox pads its index to width 6, while the
            ' combo shows "index : description"; a lone device is selected at once, so the search
            ' moves straight on to asking for a bit mode.
            Assert.Equal({"     0  FT232R USB UART"}, app.Ui(Function() app.Main.ListBox.Items.Cast(Of String)().ToArray()))
            Assert.Equal({"0 : FT232R USB UART"}, app.Ui(Function() app.Main.cbFTDI.Items.Cast(Of String)().ToArray()))
            Assert.Equal(0, app.Ui(Function() app.Main.cbFTDI.SelectedIndex))
            Assert.Equal({"Bit モードを選択してください。"}, shown)
        End Using
    End Sub

    <Fact>
    Public Sub FindWithNoDeviceSaysSoAndDisablesTheCombo()
        ' An empty devices string means that no device is connected.
        Using app As New RunningProgram(devices:="")
            Dim shown = app.Ui(Sub() app.Main.ButtonFind.PerformClick())

            Assert.Equal({"FTDIデバイスが見つかりません。"}, shown)
            Assert.False(app.Ui(Function() app.Main.cbFTDI.Enabled))
            Assert.Empty(app.Ui(Function() app.Main.ListBox.Items.Cast(Of String)().ToArray()))
        End Using
    End Sub

    <Fact>
    Public Sub FindFromTheMenuListsSeveralDevicesAndAsksForAChoice()
        Using app As New RunningProgram(devices:=TwoDevices)
            Dim shown = app.Ui(Sub() app.Main.mFind.PerformClick())

            Assert.Equal({"0 : FT2232H (Dual RS232-HS A)", "1 : FT232/FT245AM (USB Serial)"},
                         app.Ui(Function() app.Main.cbFTDI.Items.Cast(Of String)().ToArray()))
            ' With several devices nothing is selected, so SelectedIndex stays -1 until the user
            ' chooses one.
            Assert.Equal(-1, app.Ui(Function() app.Main.cbFTDI.SelectedIndex))
            Assert.Equal({"デバイスを選択してください。"}, shown)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingADeviceOffersTheModesOfItsChip()
        Using app As New RunningProgram(devices:=TwoDevices)
            app.Ui(Sub() app.Main.ButtonFind.PerformClick())
            app.Ui(Sub() app.Main.cbFTDI.SelectedIndex = 0)

            ' This is the FT2232H's mode list; starred items are listed but refused when chosen.
            Assert.Equal({"Asynchronous Bit Bang Mode", "Synchronous Bit Bang Mode", "*MPSSE Mode",
                          "*MCU Host Bus Emulation Mode", "*Fast Opto-Isolated Serial Mode",
                          "*Single Channel Syncronous 245 FIFO Mode"},
                         app.Ui(Function() app.Main.cbMode.Items.Cast(Of String)().ToArray()))
            ' Module fields can be read straight after Ui returns, because Invoke waits until the
            ' action has finished on the program's thread.
            Assert.Equal(0, FT_DeviceIndex)
            Assert.True(app.Ui(Function() app.Main.SignalPanel.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub AnAmChipIsRefused()
        Using app As New RunningProgram(devices:=TwoDevices)
            app.Ui(Sub() app.Main.ButtonFind.PerformClick())
            Dim shown = app.Ui(Sub() app.Main.cbFTDI.SelectedIndex = 1)

            ' The FT232/FT245AM at index 1 is refused: it gets no mode list, and the signal panel
            ' stays disabled.
            Assert.Equal({"この機種は Bit Bang モードをサポートしていません。"}, shown)
            Assert.Empty(app.Ui(Function() app.Main.cbMode.Items.Cast(Of String)().ToArray()))
            Assert.False(app.Ui(Function() app.Main.SignalPanel.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAsyncModeSetsBitModeAndEnablesConnect()
        Using app As New RunningProgram()
            app.Ui(Sub() app.Main.ButtonFind.PerformClick())
            Dim shown = app.Ui(Sub() app.Main.cbMode.SelectedIndex = 0)

            Assert.Empty(shown)
            Assert.Equal(1, BitMode)
            Assert.True(app.Ui(Function() app.Main.ButtonConnect.Enabled))
            Assert.Equal("Bit モード：Async", app.Ui(Function() app.Main.lbBitMode.Text))
        End Using
    End Sub

    <Fact>
    Public Sub AStarredModeIsNotUsed()
        Using app As New RunningProgram()
            app.Ui(Sub() app.Main.ButtonFind.PerformClick())
            ' This starred item comes from the mode list of the default single device, not from
            ' the FT2232H list above.
            Dim shown = app.Ui(Sub() app.Main.cbMode.SelectedItem = "*CBUS Bit Bang")

            Assert.Equal({"*CBUS Bit Bang はこのソフトでは利用していません。"}, shown)
            Assert.Equal(0, BitMode)
            Assert.False(app.Ui(Function() app.Main.ButtonConnect.Enabled))
            Assert.Equal("Bit モード：Unknown", app.Ui(Function() app.Main.lbBitMode.Text))
        End Using
    End Sub

    <Fact>
    Public Sub BaudRateAndLatencyStartValidAndFollowTheCombos()
        Using app As New RunningProgram()
            ' These start values are in place as soon as the main window appears, before any combo
            ' box is touched.
            Assert.Equal(9600, FT_Current_Baud)
            Assert.Equal(CByte(16), FT_Latency)
            Assert.Equal(254, app.Ui(Function() app.Main.cbLatency.Items.Count))

            app.Ui(Sub()
                       app.Main.cbBaud.SelectedItem = "115200"
                       app.Main.cbLatency.SelectedItem = "2"
                   End Sub)
            Assert.Equal(115200, FT_Current_Baud)
            Assert.Equal(CByte(2), FT_Latency)
            ' The changed baud rate and latency must still let the connect finish without a
            ' message.
            Assert.Empty(app.Connect("Async"))
            Assert.True(DeviceOpened)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectAndDisconnectOpenAndCloseTheDevice()
        Using app As New RunningProgram()
            Assert.Empty(app.Connect("Async"))
            ' Connecting hides Connect and shows Disconnect; disconnecting reverses this and
            ' disables receiving again.
            Assert.False(app.Ui(Function() app.Main.ButtonConnect.Visible))
            Assert.True(app.Ui(Function() app.Main.ButtonDisconnect.Visible))
            Assert.True(app.Ui(Function() app.Main.ButtonReadBits.Enabled))

            Assert.Empty(app.Ui(Sub() app.Main.ButtonDisconnect.PerformClick()))
            Assert.False(DeviceOpened)
            Assert.True(app.Ui(Function() app.Main.ButtonConnect.Visible))
            Assert.False(app.Ui(Function() app.Main.ButtonReadBits.Enabled))
            ' The driver no longer knows the handle: the device was closed.
            Dim levels As Byte
            Assert.NotEqual(0, FT_GetBitMode(FT_Handle, levels))
        End Using
    End Sub

    <Fact>
    Public Sub ASearchWhileConnectedKeepsTheConnectedDevice()
        Using app As New RunningProgram(devices:=TwoDevices)
            app.Ui(Sub() app.Main.ButtonFind.PerformClick())
            app.Ui(Sub() app.Main.cbFTDI.SelectedIndex = 0)
            app.Ui(Sub() app.Main.cbMode.SelectedIndex = 0)
            ' Connects to device 0, the FT2232H, in asynchronous mode.
            Assert.Empty(app.Ui(Sub() app.Main.ButtonConnect.PerformClick()))

            ' The search opens and closes device 1, the one that is not connected.
            app.Ui(Sub() app.Main.ButtonFind.PerformClick())

            ' Disconnect still succeeds without a message, so FT_Handle still referred to the
            ' device opened by Connect.
            Assert.Empty(app.Ui(Sub() app.Main.ButtonDisconnect.PerformClick()))
            Assert.False(DeviceOpened)
        End Using
    End Sub

    <Fact>
    Public Sub AFailedOpenShowsItsMessageAndKeepsConnect()
        Using app As New RunningProgram()
            app.Ui(Sub()
                       app.Main.ButtonFind.PerformClick()
                       app.Main.cbMode.SelectedIndex = 0
                   End Sub)
            ' SetStub changes the environment while the program runs, after the search has already
            ' listed the device, so the open that follows finds no device.
            RunningProgram.SetStub("")  ' the device is unplugged

            Dim shown = app.Ui(Sub() app.Main.ButtonConnect.PerformClick())

            ' The message names the device index kept in FT_DeviceIndex, here 0.
            Assert.Equal({"デバイス を開くことができませんでした。デバイス インデックス = 0"}, shown)
            Assert.True(app.Ui(Function() app.Main.ButtonConnect.Visible))
            Assert.False(DeviceOpened)
        End Using
    End Sub

    ''' <summary>
    ''' This test passes only where FTD2XX.DLL cannot be loaded; the trait lets a run select or skip
    ''' it.
    ''' </summary>
    <Fact, Trait("Driver", "Missing")>
    Public Sub FindWithoutTheDriverSaysSo()
        Using app As New RunningProgram()
            Dim shown = app.Ui(Sub() app.Main.ButtonFind.PerformClick())

            Assert.Equal({"FTD2XX.DLL が見つかりません！" & vbCrLf & "FTDIデバイスのドライバをインストールしてください。"}, shown)
        End Using
    End Sub

End Class
