''' <summary>
''' FTDI D2XX ドライバ (FTD2XX.DLL) の宣言と、フォーム間で共有する状態
''' </summary>
Public Module BitBangTestH

#Region "D2XX の定数"
    ' FT_ListDevices の dwFlags
    Public Const FT_LIST_NUMBER_ONLY As Integer = &H80000000

    ' FT_SetBitMode の ucEnable
    Public Const FT_BITMODE_CBUS_BITBANG As Byte = &H20
    Public Const FT_BITMODE_SYNC_FIFO As Byte = &H40
#End Region

#Region "D2XX の関数"
    ' FT_ListDevices: 接続されているデバイスの数 (FT_LIST_NUMBER_ONLY)
    Public Declare Function FT_GetNumberOfDevices Lib "FTD2XX.DLL" Alias "FT_ListDevices" _
        (ByRef pvArg1 As Integer, ByVal pvArg2 As String, ByVal dwFlags As Integer) As Integer

    ' FT_ListDevices: インデックスで指定したデバイスの説明またはシリアル番号
    Public Declare Function FT_GetDeviceString Lib "FTD2XX.DLL" Alias "FT_ListDevices" _
        (ByVal pvArg1 As Integer, ByVal pvArg2 As String, ByVal dwFlags As Integer) As Integer

    ''' <summary>
    ''' Aliased to FT_Open: on success the driver writes the new handle into ftHandle, and a nonzero
    ''' return means failure, as with every D2XX call declared here.
    ''' </summary>
    Public Declare Function FT_OpenByIndex Lib "FTD2XX.DLL" Alias "FT_Open" _
        (ByVal iDevice As Integer, ByRef ftHandle As IntPtr) As Integer

    ''' <summary>
    ''' pcSerialNumber and pcDescription are ByVal String buffers that the driver writes into, so a
    ''' caller must pass strings already long enough to hold what is returned.
    ''' </summary>
    Public Declare Function FT_GetDeviceInfo Lib "FTD2XX.DLL" _
        (ByVal ftHandle As IntPtr, ByRef lpftDevice As Integer, ByRef lpdwID As Integer, _
         ByVal pcSerialNumber As String, ByVal pcDescription As String, ByVal pvDummy As IntPtr) As Integer

    Public Declare Function FT_Close Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr) As Integer

    Public Declare Function FT_SetBaudRate Lib "FTD2XX.DLL" _
        (ByVal ftHandle As IntPtr, ByVal dwBaudRate As Integer) As Integer

    Public Declare Function FT_SetLatencyTimer Lib "FTD2XX.DLL" _
        (ByVal ftHandle As IntPtr, ByVal ucLatency As Byte) As Integer

    Public Declare Function FT_SetBitMode Lib "FTD2XX.DLL" _
        (ByVal ftHandle As IntPtr, ByVal ucMask As Byte, ByVal ucEnable As Byte) As Integer

    Public Declare Function FT_GetBitMode Lib "FTD2XX.DLL" _
        (ByVal ftHandle As IntPtr, ByRef pucMode As Byte) As Integer

    ''' <summary>
    ''' lpBuffer is ByRef Byte, so a caller passes the first element of an array, for example
    ''' FT_Out_Buffer(0), and the driver reads dwBytesToWrite bytes from there on; that count must
    ''' not exceed the array's length.
    ''' </summary>
    Public Declare Function FT_Write_Bytes Lib "FTD2XX.DLL" Alias "FT_Write" _
        (ByVal ftHandle As IntPtr, ByRef lpBuffer As Byte, ByVal dwBytesToWrite As Integer, _
         ByRef lpdwBytesWritten As Integer) As Integer

    ''' <summary>
    ''' Reading works like FT_Write_Bytes: lpBuffer is the first element of an array long enough for
    ''' dwBytesToRead, and lpdwBytesReturned receives the count actually read.
    ''' </summary>
    Public Declare Function FT_Read_Bytes Lib "FTD2XX.DLL" Alias "FT_Read" _
        (ByVal ftHandle As IntPtr, ByRef lpBuffer As Byte, ByVal dwBytesToRead As Integer, _
         ByRef lpdwBytesReturned As Integer) As Integer

    Public Declare Function FT_ResetDevice Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr) As Integer

    Public Declare Function FT_Purge Lib "FTD2XX.DLL" (ByVal ftHandle As IntPtr, ByVal dwMask As Integer) As Integer
#End Region

#Region "共有する状態"
    ''' <summary>
    ''' The handle set by FT_OpenByIndex and shared by every form; the tests call FT_GetBitMode and
    ''' FT_Close on it directly.
    ''' </summary>
    Public FT_Handle As IntPtr
    Public FT_Status As Integer
    Public FT_Device_Count As Integer
    Public FT_DeviceIndex As Integer
    Public FT_Description As String
    Public FT_Serial_Number As String
    Public FT_Type As String
    Public FT_VID_PID As String
    Public MyDeviceDescription As String
    Public MySerialNumber As String
    ''' <summary>
    ''' Once the main window is up, FT_Current_Baud is 9600 and FT_Latency is 16, and both then
    ''' follow the baud and latency combo boxes.
    ''' </summary>
    Public FT_Current_Baud As Integer
    Public FT_Latency As Byte

    ''' <summary>
    ''' Choosing the asynchronous item sets BitMode to 1; a starred item leaves it at 0 and
    ''' ButtonConnect disabled.
    ''' </summary>
    Public BitMode As Byte
    ''' <summary>入出力方向のマスク (ビット n が 1 なら Dn は出力)</summary>
    Public PinMode As Byte
    ''' <summary>出力するビット データ (ビット n が 1 なら Dn は High)</summary>
    Public OutputSignal As Byte
    ''' <summary>
    ''' True while a device is open; RunningProgram.Dispose closes FT_Handle when this is still set,
    ''' because a device left open would refuse the next open.
    ''' </summary>
    Public DeviceOpened As Boolean

    ''' <summary>送受信バッファ (Get_TxData が送信バイト数に合わせて用意する)</summary>
    Public FT_In_Buffer(0) As Byte
    ''' <summary>
    ''' Both buffers start with one element, so element 0, which the ByRef buffer arguments take,
    ''' exists before the first send.
    ''' </summary>
    Public FT_Out_Buffer(0) As Byte
    ''' <summary>最後に受信したバイト列 (チャートのクリックで値を表示する)</summary>
    Public DataBuffer() As Byte

    ''' <summary>
    ''' ビット データ: 行がデータビット (0 ～ 7)、列がサンプル。D(0, 0) = -1 はデータなし。
    ''' </summary>
    Public D(,) As Integer = {{-1}, {0}, {0}, {0}, {0}, {0}, {0}, {0}}
#End Region

    ''' <summary>
    ''' 値を指定した桁数の 16 進数 (大文字) にする
    ''' </summary>
    Public Function Dec2Hex(ByVal nValue As Long, ByVal nDigits As Integer) As String
        ' Hex gives uppercase digits with no padding, and PadLeft only widens, never cuts:
        ' Dec2Hex(10, 2) gives "0A" and Dec2Hex(&H1234, 2) gives "1234".
        Return Hex(nValue).PadLeft(nDigits, "0"c)
    End Function

End Module
