Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Threading

''' <summary>
''' Starts the program through its own entry point, on a thread of its own as its users' start
''' would, runs test actions on that thread and closes the message boxes it shows, keeping
''' their texts.
''' </summary>
Public NotInheritable Class RunningProgram
    Implements IDisposable

    <DllImport("libc")>
    Private Shared Function setenv(name As String, value As String, overwrite As Integer) As Integer
    End Function

    <DllImport("libc")>
    Private Shared Function unsetenv(name As String) As Integer
    End Function

    ''' <summary>The stand-in's settings; Nothing leaves a variable unset (its default).</summary>
    Public Shared Sub SetStub(devices As String, Optional inputs As String = Nothing)
        If devices Is Nothing Then unsetenv("FTD2XX_STUB_DEVICES") Else setenv("FTD2XX_STUB_DEVICES", devices, 1)
        If inputs Is Nothing Then unsetenv("FTD2XX_STUB_INPUTS") Else setenv("FTD2XX_STUB_INPUTS", inputs, 1)
    End Sub

    Private ReadOnly _messages As New List(Of String)
    Private ReadOnly _thread As Thread
    Public ReadOnly Main As MainForm

    ''' <param name="devices">FTD2XX_STUB_DEVICES for this run (Nothing: the stand-in's default)</param>
    Public Sub New(Optional devices As String = Nothing, Optional inputs As String = Nothing)
        SetStub(devices, inputs)
        ' The module's shared state outlives a run in this process; a user's start begins fresh.
        BitMode = 0 : PinMode = 0 : OutputSignal = 0 : DeviceOpened = False
        D = New Integer(,) {{-1}, {0}, {0}, {0}, {0}, {0}, {0}, {0}}
        DataBuffer = Nothing

        _thread = New Thread(AddressOf Run)
        _thread.SetApartmentState(ApartmentState.STA)
        _thread.IsBackground = True
        _thread.Start()

        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do
            Main = Application.OpenForms.OfType(Of MainForm)().FirstOrDefault(Function(f) f.Visible AndAlso Not f.IsDisposed)
            If Main IsNot Nothing Then Exit Do
            If Date.Now > deadline Then Throw New TimeoutException("the main window did not appear")
            Thread.Sleep(50)
        Loop
    End Sub

    Private Sub Run()
        Dim closer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler closer.Tick, AddressOf CloseMessageBoxes
        closer.Start()
        GetType(MainForm).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        closer.Dispose()
    End Sub

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible Then
                Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                SyncLock _messages
                    _messages.Add(CStr(text.GetValue(box)))
                End SyncLock
                box.DialogResult = DialogResult.OK
                box.Close()
            End If
        Next
    End Sub

    ''' <summary>Runs the action on the program's thread and returns the messages it showed.</summary>
    Public Function Ui(action As Action) As List(Of String)
        Dim first As Integer
        SyncLock _messages
            first = _messages.Count
        End SyncLock
        Main.Invoke(action)
        SyncLock _messages
            Return _messages.Skip(first).ToList()
        End SyncLock
    End Function

    ''' <summary>Runs the function on the program's thread and returns its value.</summary>
    Public Function Ui(Of T)(value As Func(Of T)) As T
        Return CType(Main.Invoke(value), T)
    End Function

    ''' <summary>
    ''' Finds the device, picks the bit mode whose item starts with the text and connects;
    ''' returns the messages the connect showed.
    ''' </summary>
    Public Function Connect(mode As String) As List(Of String)
        Ui(Sub()
               Main.ButtonFind.PerformClick()
               Main.cbMode.SelectedItem = Main.cbMode.Items.Cast(Of String)().First(Function(m) m.StartsWith(mode))
           End Sub)
        Return Ui(Sub() Main.ButtonConnect.PerformClick())
    End Function

    ''' <summary>True once the program's thread has ended.</summary>
    Public Function Ended(timeout As TimeSpan) As Boolean
        Return _thread.Join(timeout)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The program's other windows first (a chart a failed test left open), then the main window.
        If Not Main.IsDisposed Then
            Ui(Sub()
                   For Each window In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot Main).ToArray()
                       window.Close()
                   Next
                   Main.Close()
               End Sub)
        End If
        _thread.Join(TimeSpan.FromSeconds(10))
        ' A device the run left open would refuse the next run's open.
        If DeviceOpened Then FT_Close(FT_Handle)
    End Sub

End Class
