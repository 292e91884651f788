''' <summary>Job 1: the program's start.</summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsTheMainWindowWithItsControlsAndImages()
        Using app As New RunningProgram()
            Assert.Equal("Bit Banging Test", app.Ui(Function() app.Main.Text))
            ' The window found at start is also the default instance that My.Forms keeps for
            ' MainForm, so code that reaches MainForm through My finds this same window.
            Assert.Same(app.Main, app.Ui(Function() Global.BitBangingTest.My.MyProject.Forms.MainForm))
            Assert.True(app.Ui(Function() app.Main.ButtonFind.Visible AndAlso app.Main.ButtonConnect.Visible AndAlso
                                      app.Main.SignalPanel.Visible AndAlso app.Main.tbTX.Visible))
            Assert.NotNull(app.Ui(Function() app.Main.Icon))
            ' The image keys are the bitmap file names in list order: Close and Open in one list,
            ' OFF and ON (the lamp images) in the other.
            Assert.Equal(New String() {"Close.bmp", "Open.bmp"}, app.Ui(Function() app.Main.ImageList1.Images.Keys.Cast(Of String)().ToArray()))
            Assert.Equal(New String() {"OFF.bmp", "ON.bmp"}, app.Ui(Function() app.Main.ImageList0.Images.Keys.Cast(Of String)().ToArray()))
            Assert.NotNull(app.Ui(Function() app.Main.ButtonDisplayChart.Image))
        End Using
    End Sub

End Class
