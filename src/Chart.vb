Public Class Chart

#Region "フィールド・定数"
    ''' <summary>
    ''' Eight entries (upper bound 7), indexed by data-bit number.
    ''' </summary>
    Private PenColor(7) As System.Drawing.Color
    Private GridColor As Color = Drawing.Color.Green
    ''' <summary>
    ''' Pixels per sample, used by the width calculation, the drawing and the click lookup.
    ''' </summary>
    Private XSPAN As Integer = 5
#End Region


#Region "Form関数"
    ''' <summary>
    ''' 線色の初期化及び、スクロールイベントの登録
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Chart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        For i = 0 To 7
            PenColor(i) = System.Drawing.Color.Yellow
        Next
        ' Drawing done through CreateGraphics is not kept by the control, so scrolled-in areas
        ' stay blank until redrawn.
        AddHandler SplitContainer1.Panel2.Scroll, AddressOf SplitContainer1_Scroll
    End Sub

    ''' <summary>
    ''' フォームを描画する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Chart_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Draw_Graph()
    End Sub

    ''' <summary>
    ''' フォーム終了時にメイン画面を有効にする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Chart_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' Runs on disposal, so the main form is enabled again however this window closes.
        MainForm.Enabled = True
    End Sub

    ''' <summary>
    ''' サイズ変更時に描画を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PictureBox_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb.SizeChanged
        Draw_Graph()
    End Sub

    ''' <summary>
    ''' ペイントイベント発生時に再描画
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PictureBox_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Draw_Graph()
    End Sub

    ''' <summary>
    ''' スクロールされた時に再描画
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SplitContainer1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
        Draw_Graph()
    End Sub

    ''' <summary>
    ''' グラフ上でマウスボタンが押された時に、その点のデータを表示する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub pb_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim str As String
            ' e.X \ XSPAN is integer division, so X = 10 to 14 all read sample 2. An index the
            ' buffer lacks raises an exception and ends in the message box below.
            str = BitBangTestH.Dec2Hex(DataBuffer(e.X \ XSPAN), 2) & "h"
            ToolTip.Show(str, pb, e.Location.X, e.Location.Y + 20, 1000)
        Catch ex As Exception
            MsgBox("マウス座標のデータの取得に失敗しました。", MsgBoxStyle.Exclamation)
        End Try
    End Sub

#End Region

#Region "グラフ描画"
    ''' <summary>
    ''' グラフ描画
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub Draw_Graph()
        ' This method runs on every resize, scroll and button press, so the click handler is
        ' detached and re-attached only when data exists; otherwise each redraw would add
        ' another subscription and one click would show several tooltips. Both happen together
        ' after the width is set, because a width change runs this method once more in between.
        Dim n As Integer = D.GetLength(1)
        Dim x, y, w, h, i, j As Integer
        Dim ey, ey3, dyoko As Integer
        Dim p1, p2 As Integer
        Dim px, py As Integer
        Dim r As Integer = D.GetLength(1) - 1
        ' Each sample takes 5 pixels, so 300 samples give a box 1500 pixels wide; below 100
        ' samples, or with D(0,0) at -1, the width stays 500.
        If D(0, 0) = -1 Or n < 100 Then
            pb.Width = 500
        Else
            ' Changing Width raises SizeChanged, which calls this method once more; that nested
            ' call assigns the same width, so no further event follows.
            pb.Width = n * XSPAN
        End If
        '描画用グラフィックスを取得する
        Dim g2 As Graphics
        Dim g As Graphics
        Dim myPen As Pen

        Dim cellY As Integer
        'PictureBoxのサイズを取得する
        w = pb.Width     '横幅
        h = pb.Height    '高さ

        ' Ten equal rows: row 0 holds the sample-number labels, rows 1 to 8 hold D0 to D7. With h
        ' = 310, cellY = 31 - 1 = 30.
        cellY = h / 10 - 1

        g2 = pbSide.CreateGraphics
        g = pb.CreateGraphics
        myPen = New Pen(GridColor, 1)
        For j = 0 To 7
            Dim str As String = "D" + j.ToString
            Dim ft As New Font("MS UI Gothic", 12, FontStyle.Bold)
            g2.DrawString(str, ft, Brushes.White, 8, (j + 1) * cellY + 7)
            ft.Dispose()
        Next
        'グリッドを描画する
        For j = 0 To 9
            g2.DrawLine(myPen, 0, j * cellY, w, j * cellY)
        Next
        g2.Dispose()


        ' With D(0,0) at -1 only the side panel's labels and lines are drawn, and no click handler
        ' is attached.
        If D(0, 0) = -1 Then
            myPen.Dispose()
            g.Dispose()
            Exit Sub
        End If
        RemoveHandler pb.MouseDown, AddressOf pb_MouseDown
        AddHandler pb.MouseDown, AddressOf pb_MouseDown

        'グリッドを描画する
        For j = 0 To 9
            g.DrawLine(myPen, 0, j * cellY, w, j * cellY)
        Next
        dyoko = w / XSPAN
        For i = 0 To dyoko - 1
            ' Vertical lines fall every 8 samples (XSPAN * 8 = 40 pixels), each labelled with its
            ' sample number just above the D0 row.
            g.DrawLine(myPen, XSPAN * 8 * i, 0, XSPAN * 8 * i, h)
            Dim str As String = (i * 8).ToString
            Dim f As New Font("MS UI Gothic", 8, FontStyle.Bold)
            g.DrawString(str, f, Brushes.White, XSPAN * 8 * i + 1, cellY - 9)
            f.Dispose()
        Next
        p1 = 0
        For i = 0 To 7
            ' High level sits 6 pixels below the row top and low level 2 pixels above the row
            ' bottom; with cellY = 30, D0 is high at y = 36 and low at y = 58.
            ey3 = (i + 2) * cellY - 2
            ey = (i + 2) * cellY - (cellY - 6)
            px = p1
            Dim pn As New Pen(PenColor(i), 1)
            ' Each sample draws a segment XSPAN wide at its level, plus a vertical edge at its
            ' right end when the next sample differs; the last sample has no successor, so it gets
            ' the segment only.
            For j = 0 To r
                If j < r Then
                    If D(i, j) = 1 Then
                        If D(i, j + 1) = 1 Then
                            g.DrawLine(pn, px, ey, px + XSPAN, ey)
                            px = px + XSPAN
                        Else
                            g.DrawLine(pn, px, ey, px + XSPAN, ey)
                            px = px + XSPAN
                            g.DrawLine(pn, px, ey, px, ey3)
                        End If
                    Else
                        If D(i, j + 1) = 1 Then
                            g.DrawLine(pn, px, ey3, px + XSPAN, ey3)
                            px = px + XSPAN
                            g.DrawLine(pn, px, ey3, px, ey)
                        Else
                            g.DrawLine(pn, px, ey3, px + XSPAN, ey3)
                            px = px + XSPAN
                        End If
                    End If
                Else
                    If D(i, j) = 1 Then
                        g.DrawLine(pn, px, ey, px + XSPAN, ey)
                    Else
                        g.DrawLine(pn, px, ey3, px + XSPAN, ey3)
                    End If
                End If
            Next
            pn.Dispose()
        Next
        myPen.Dispose()
        g.Dispose()
    End Sub
#End Region

#Region "図の色変更"
    ''' <summary>
    ''' 背景色変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btBG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBG.Click
        Dim cdlg As ColorDialog = New ColorDialog()
        cdlg.AllowFullOpen = False
        cdlg.ShowHelp = True
        cdlg.Color = pb.BackColor
        If (cdlg.ShowDialog() = DialogResult.OK) Then
            ' Changing BackColor repaints the box and clears the traces drawn on it until the next
            ' redraw.
            pb.BackColor = cdlg.Color
        End If
    End Sub

    ''' <summary>
    ''' 色変更関数
    ''' </summary>
    ''' <param name="nIndex"></param>
    ''' <remarks></remarks>
    Private Sub Change_PenColor(ByVal nIndex As Integer)
        ' ダイアログボックスのインスタンス  
        Dim cdlg As ColorDialog = New ColorDialog()
        cdlg.AllowFullOpen = False
        cdlg.ShowHelp = True
        cdlg.Color = PenColor(nIndex)
        If (cdlg.ShowDialog() = DialogResult.OK) Then
            PenColor(nIndex) = cdlg.Color
        End If
    End Sub

    ''' <summary>
    ''' 色指定(DB0)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btD0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btD0.Click
        Change_PenColor(0)
    End Sub
    ''' <summary>
    ''' 色指定(DB1)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btD1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btD1.Click
        Change_PenColor(1)
    End Sub
    ''' <summary>
    ''' 色指定(DB2)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btD2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btD2.Click
        Change_PenColor(2)
    End Sub
    ''' <summary>
    ''' 色指定(DB3)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btD3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btD3.Click
        Change_PenColor(3)
    End Sub
    ''' <summary>
    ''' 色指定(DB4)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btD4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btD4.Click
        Change_PenColor(4)
    End Sub
    ''' <summary>
    ''' 色指定(DB5)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btD5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btD5.Click
        Change_PenColor(5)
    End Sub
    ''' <summary>
    ''' 色指定(DB6)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btD6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btD6.Click
        Change_PenColor(6)
    End Sub
    ''' <summary>
    ''' 色指定(DB7)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btD7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btD7.Click
        Change_PenColor(7)
    End Sub

    ''' <summary>
    ''' 描画ボタンが押されたときのイベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ButtonDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDraw.Click
        ' Pen and grid colour choices only update fields; this redraw applies them.
        Draw_Graph()
    End Sub

    Private Sub ButtonGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGrid.Click
        ' ダイアログボックスのインスタンス  
        Dim cdlg As ColorDialog = New ColorDialog()
        cdlg.AllowFullOpen = False
        cdlg.ShowHelp = True
        cdlg.Color = GridColor
        If (cdlg.ShowDialog() = DialogResult.OK) Then
            GridColor = cdlg.Color
        End If
    End Sub

#End Region

End Class
