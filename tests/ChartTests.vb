Imports System.Reflection

''' <summary>Jobs 14 to 16: chart window, maker's website, exit.</summary>
Public Class ChartTests

    Private Shared Function OpenChart(app As RunningProgram) As Chart
        ' The chart button must show no message; Single then fails unless exactly one chart form
        ' is open.
        Assert.Empty(app.Ui(Sub() app.Main.ButtonDisplayChart.PerformClick()))
        Return app.Ui(Function() Application.OpenForms.OfType(Of Chart)().Single())
    End Function

    ''' <summary>Clicks the chart's traces at x and returns the tooltip text and the messages shown.</summary>
    Private Shared Function ClickTraces(app As RunningProgram, chart As Chart, x As Integer) As Tuple(Of String, List(Of String))
        Dim tip As String = Nothing
        Dim shown = app.Ui(Sub()
                               ' The mouse-down goes through the picture box's protected On method
                               ' at (x, 40), as a real click would; the tooltip text is then read
                               ' from the ToolTip's private tooltip_window field.
                               SeriesTests.Raise(chart.pb, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, 40, 0))
                               Dim window = GetType(ToolTip).GetField("tooltip_window", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(chart.ToolTip)
                               tip = CType(window, Control).Text
                           End Sub)
        Return Tuple.Create(tip, shown)
    End Function

    <Fact>
    Public Sub ChartShowsTheSeriesAndItsClosingEnablesTheMainWindow()
        Using app = SeriesTests.SyncProgram()
            SeriesTests.Send(app, "01 02 03")
            Dim chart = OpenChart(app)

            Assert.False(app.Ui(Function() app.Main.Enabled))
            Dim sample = ClickTraces(app, chart, 5)
            Assert.Empty(sample.Item2)
            ' With 5-pixel columns, x = 5 starts column 1 (pixels 5 to 9), which holds the second
            ' byte read back, A1h.
            Assert.Equal("A1h", sample.Item1)
            ' x = 13 lies in the right half of sample 2's 5-pixel column.
            Assert.Equal("A2h", ClickTraces(app, chart, 13).Item1)
            ' x = 400 lies past the three samples, so the chart shows its message that the data at
            ' the mouse position could not be read.
            Assert.Equal({"マウス座標のデータの取得に失敗しました。"}, ClickTraces(app, chart, 400).Item2)

            app.Ui(Sub() chart.Close())
            Assert.True(app.Ui(Function() app.Main.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub ChartBeforeAnyDataShowsTheEmptyGrid()
        Using app As New RunningProgram()
            Dim chart = OpenChart(app)

            ' Before any data, D holds a single column with D(0, 0) = -1, yet the picture box is
            ' still 500 pixels wide and a click shows no message.
            Assert.Equal(500, app.Ui(Function() chart.pb.Width))
            Assert.Empty(ClickTraces(app, chart, 5).Item2)
            app.Ui(Sub() chart.Close())
        End Using
    End Sub

    <Fact>
    Public Sub WebsiteItemShowsItsMessageWhenNoBrowserOpensThePage()
        ' Mono here has no browser to hand a web address to, so the item takes its message branch.
        Using app As New RunningProgram()
            Dim shown = app.Ui(Sub() app.Main.mGetDriver.PerformClick())

            Assert.Single(shown)
            ' StartsWith checks only the first two lines of the message.
            Assert.StartsWith("Future Technology Devices International Ltd. のページを読み込めませんでした。" & vbCrLf &
                              "http://www.ftdichip.com/" & vbCrLf, shown(0))
        End Using
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Using app As New RunningProgram()
            app.Ui(Sub() app.Main.mExit.PerformClick())

            ' Ended joins the program's thread, which ends when the entry point returns after the
            ' exit item has closed the main window.
            Assert.True(app.Ended(TimeSpan.FromSeconds(10)))
            Assert.True(app.Main.IsDisposed)
        End Using
    End Sub

End Class
