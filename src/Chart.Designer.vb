<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Chart
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Chart))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.btBG = New System.Windows.Forms.Button()
        Me.btD0 = New System.Windows.Forms.Button()
        Me.btD1 = New System.Windows.Forms.Button()
        Me.btD2 = New System.Windows.Forms.Button()
        Me.btD3 = New System.Windows.Forms.Button()
        Me.btD4 = New System.Windows.Forms.Button()
        Me.btD5 = New System.Windows.Forms.Button()
        Me.btD6 = New System.Windows.Forms.Button()
        Me.btD7 = New System.Windows.Forms.Button()
        Me.ButtonGrid = New System.Windows.Forms.Button()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.pbSide = New System.Windows.Forms.PictureBox()
        Me.pb = New System.Windows.Forms.PictureBox()
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonDraw = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.pbSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 589.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer1, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 28)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(650, 334)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.LemonChiffon
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.btBG, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btD0, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btD1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.btD2, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.btD3, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.btD4, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.btD5, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.btD6, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.btD7, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonGrid, 0, 9)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 10
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(94, 300)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'btBG
        '
        Me.btBG.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btBG.Location = New System.Drawing.Point(9, 5)
        Me.btBG.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.btBG.Name = "btBG"
        Me.btBG.Size = New System.Drawing.Size(75, 22)
        Me.btBG.TabIndex = 0
        Me.btBG.Text = "背景色"
        Me.ToolTip.SetToolTip(Me.btBG, "背景色を変更します。")
        Me.btBG.UseVisualStyleBackColor = True
        '
        'btD0
        '
        Me.btD0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btD0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btD0.Location = New System.Drawing.Point(9, 35)
        Me.btD0.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.btD0.Name = "btD0"
        Me.btD0.Size = New System.Drawing.Size(75, 22)
        Me.btD0.TabIndex = 1
        Me.btD0.Text = "DB0"
        Me.ToolTip.SetToolTip(Me.btD0, "データビット0 の線色を変更します。")
        Me.btD0.UseVisualStyleBackColor = True
        '
        'btD1
        '
        Me.btD1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btD1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btD1.Location = New System.Drawing.Point(9, 65)
        Me.btD1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.btD1.Name = "btD1"
        Me.btD1.Size = New System.Drawing.Size(75, 22)
        Me.btD1.TabIndex = 2
        Me.btD1.Text = "DB1"
        Me.ToolTip.SetToolTip(Me.btD1, "データビット1 の線色を変更します。")
        Me.btD1.UseVisualStyleBackColor = True
        '
        'btD2
        '
        Me.btD2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btD2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btD2.Location = New System.Drawing.Point(9, 95)
        Me.btD2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.btD2.Name = "btD2"
        Me.btD2.Size = New System.Drawing.Size(75, 22)
        Me.btD2.TabIndex = 3
        Me.btD2.Text = "DB2"
        Me.ToolTip.SetToolTip(Me.btD2, "データビット2 の線色を変更します。")
        Me.btD2.UseVisualStyleBackColor = True
        '
        'btD3
        '
        Me.btD3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btD3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btD3.Location = New System.Drawing.Point(9, 125)
        Me.btD3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.btD3.Name = "btD3"
        Me.btD3.Size = New System.Drawing.Size(75, 22)
        Me.btD3.TabIndex = 4
        Me.btD3.Text = "DB3"
        Me.ToolTip.SetToolTip(Me.btD3, "データビット3 の線色を変更します。")
        Me.btD3.UseVisualStyleBackColor = True
        '
        'btD4
        '
        Me.btD4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btD4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btD4.Location = New System.Drawing.Point(9, 155)
        Me.btD4.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.btD4.Name = "btD4"
        Me.btD4.Size = New System.Drawing.Size(75, 22)
        Me.btD4.TabIndex = 5
        Me.btD4.Text = "DB4"
        Me.ToolTip.SetToolTip(Me.btD4, "データビット4 の線色を変更します。")
        Me.btD4.UseVisualStyleBackColor = True
        '
        'btD5
        '
        Me.btD5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btD5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btD5.Location = New System.Drawing.Point(9, 185)
        Me.btD5.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.btD5.Name = "btD5"
        Me.btD5.Size = New System.Drawing.Size(75, 22)
        Me.btD5.TabIndex = 6
        Me.btD5.Text = "DB5"
        Me.ToolTip.SetToolTip(Me.btD5, "データビット5 の線色を変更します。")
        Me.btD5.UseVisualStyleBackColor = True
        '
        'btD6
        '
        Me.btD6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btD6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btD6.Location = New System.Drawing.Point(9, 215)
        Me.btD6.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.btD6.Name = "btD6"
        Me.btD6.Size = New System.Drawing.Size(75, 22)
        Me.btD6.TabIndex = 7
        Me.btD6.Text = "DB6"
        Me.ToolTip.SetToolTip(Me.btD6, "データビット6 の線色を変更します。")
        Me.btD6.UseVisualStyleBackColor = True
        '
        'btD7
        '
        Me.btD7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btD7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btD7.Location = New System.Drawing.Point(9, 245)
        Me.btD7.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.btD7.Name = "btD7"
        Me.btD7.Size = New System.Drawing.Size(75, 22)
        Me.btD7.TabIndex = 8
        Me.btD7.Text = "DB7"
        Me.ToolTip.SetToolTip(Me.btD7, "データビット7 の線色を変更します。")
        Me.btD7.UseVisualStyleBackColor = True
        '
        'ButtonGrid
        '
        Me.ButtonGrid.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonGrid.Location = New System.Drawing.Point(9, 274)
        Me.ButtonGrid.Name = "ButtonGrid"
        Me.ButtonGrid.Size = New System.Drawing.Size(75, 22)
        Me.ButtonGrid.TabIndex = 10
        Me.ButtonGrid.Text = "格子"
        Me.ToolTip.SetToolTip(Me.ButtonGrid, "グリッドの色を変更します。")
        Me.ButtonGrid.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(103, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.pbSide)
        Me.SplitContainer1.Panel1MinSize = 40
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.pb)
        Me.SplitContainer1.Size = New System.Drawing.Size(547, 328)
        Me.SplitContainer1.SplitterDistance = 43
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 1
        '
        'pbSide
        '
        Me.pbSide.BackColor = System.Drawing.Color.DimGray
        Me.pbSide.Location = New System.Drawing.Point(0, 0)
        Me.pbSide.Name = "pbSide"
        Me.pbSide.Size = New System.Drawing.Size(40, 310)
        Me.pbSide.TabIndex = 0
        Me.pbSide.TabStop = False
        '
        'pb
        '
        Me.pb.BackColor = System.Drawing.Color.Black
        Me.pb.Location = New System.Drawing.Point(0, 0)
        Me.pb.Name = "pb"
        Me.pb.Size = New System.Drawing.Size(500, 310)
        Me.pb.TabIndex = 0
        Me.pb.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 134.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 134.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 137.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.ButtonDraw, 4, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(650, 28)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'ButtonDraw
        '
        Me.ButtonDraw.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonDraw.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonDraw.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDraw.Location = New System.Drawing.Point(531, 2)
        Me.ButtonDraw.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.ButtonDraw.Name = "ButtonDraw"
        Me.ButtonDraw.Size = New System.Drawing.Size(99, 24)
        Me.ButtonDraw.TabIndex = 0
        Me.ButtonDraw.Text = "描画・再描画"
        Me.ButtonDraw.UseVisualStyleBackColor = True
        '
        'Chart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 362)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(666, 400)
        Me.MinimumSize = New System.Drawing.Size(666, 400)
        Me.Name = "Chart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chart"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.pbSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btBG As System.Windows.Forms.Button
    Friend WithEvents btD0 As System.Windows.Forms.Button
    Friend WithEvents btD1 As System.Windows.Forms.Button
    Friend WithEvents btD2 As System.Windows.Forms.Button
    Friend WithEvents btD3 As System.Windows.Forms.Button
    Friend WithEvents btD4 As System.Windows.Forms.Button
    Friend WithEvents btD5 As System.Windows.Forms.Button
    Friend WithEvents btD6 As System.Windows.Forms.Button
    Friend WithEvents btD7 As System.Windows.Forms.Button
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ButtonGrid As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents pbSide As System.Windows.Forms.PictureBox
    Friend WithEvents pb As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonDraw As System.Windows.Forms.Button
End Class
