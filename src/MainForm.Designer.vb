<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.mFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mDevice = New System.Windows.Forms.ToolStripMenuItem
        Me.mFind = New System.Windows.Forms.ToolStripMenuItem
        Me.mGetDriver = New System.Windows.Forms.ToolStripMenuItem
        Me.cbFTDI = New System.Windows.Forms.ToolStripComboBox
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ListBox = New System.Windows.Forms.ListBox
        Me.LabelDevice = New System.Windows.Forms.Label
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.ButtonFind = New System.Windows.Forms.Button
        Me.cbLatency = New System.Windows.Forms.ComboBox
        Me.cbMode = New System.Windows.Forms.ComboBox
        Me.cbBaud = New System.Windows.Forms.ComboBox
        Me.lbLatency = New System.Windows.Forms.Label
        Me.lbBaudRate = New System.Windows.Forms.Label
        Me.lbSelectBitMode = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.Label9 = New System.Windows.Forms.Label
        Me.SignalPanel = New System.Windows.Forms.TableLayoutPanel
        Me.O7 = New System.Windows.Forms.Panel
        Me.D7_H = New System.Windows.Forms.RadioButton
        Me.D7_L = New System.Windows.Forms.RadioButton
        Me.O6 = New System.Windows.Forms.Panel
        Me.D6_H = New System.Windows.Forms.RadioButton
        Me.D6_L = New System.Windows.Forms.RadioButton
        Me.O5 = New System.Windows.Forms.Panel
        Me.D5_H = New System.Windows.Forms.RadioButton
        Me.D5_L = New System.Windows.Forms.RadioButton
        Me.O4 = New System.Windows.Forms.Panel
        Me.D4_H = New System.Windows.Forms.RadioButton
        Me.D4_L = New System.Windows.Forms.RadioButton
        Me.O3 = New System.Windows.Forms.Panel
        Me.D3_H = New System.Windows.Forms.RadioButton
        Me.D3_L = New System.Windows.Forms.RadioButton
        Me.O2 = New System.Windows.Forms.Panel
        Me.D2_H = New System.Windows.Forms.RadioButton
        Me.D2_L = New System.Windows.Forms.RadioButton
        Me.O1 = New System.Windows.Forms.Panel
        Me.D1_H = New System.Windows.Forms.RadioButton
        Me.D1_L = New System.Windows.Forms.RadioButton
        Me.IO2 = New System.Windows.Forms.Panel
        Me._D2_OUT = New System.Windows.Forms.RadioButton
        Me._D2_IN = New System.Windows.Forms.RadioButton
        Me.IO4 = New System.Windows.Forms.Panel
        Me._D4_OUT = New System.Windows.Forms.RadioButton
        Me._D4_IN = New System.Windows.Forms.RadioButton
        Me.LabelDataBus = New System.Windows.Forms.Label
        Me.Label0 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.IO0 = New System.Windows.Forms.Panel
        Me._D0_OUT = New System.Windows.Forms.RadioButton
        Me._D0_IN = New System.Windows.Forms.RadioButton
        Me.IO1 = New System.Windows.Forms.Panel
        Me._D1_OUT = New System.Windows.Forms.RadioButton
        Me._D1_IN = New System.Windows.Forms.RadioButton
        Me.IO3 = New System.Windows.Forms.Panel
        Me._D3_OUT = New System.Windows.Forms.RadioButton
        Me._D3_IN = New System.Windows.Forms.RadioButton
        Me.IO6 = New System.Windows.Forms.Panel
        Me._D6_OUT = New System.Windows.Forms.RadioButton
        Me._D6_IN = New System.Windows.Forms.RadioButton
        Me.IO7 = New System.Windows.Forms.Panel
        Me._D7_OUT = New System.Windows.Forms.RadioButton
        Me._D7_IN = New System.Windows.Forms.RadioButton
        Me.IO5 = New System.Windows.Forms.Panel
        Me._D5_OUT = New System.Windows.Forms.RadioButton
        Me._D5_IN = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.O0 = New System.Windows.Forms.Panel
        Me.D0_H = New System.Windows.Forms.RadioButton
        Me.D0_L = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.lbPinMode = New System.Windows.Forms.Label
        Me.lbOutput = New System.Windows.Forms.Label
        Me.lbInput = New System.Windows.Forms.Label
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonWriteBits = New System.Windows.Forms.Button
        Me.ButtonReadBits = New System.Windows.Forms.Button
        Me.ButtonDisconnect = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RadioButtonNone = New System.Windows.Forms.RadioButton
        Me.lbTxDataFormat = New System.Windows.Forms.Label
        Me.LabelDelimiter = New System.Windows.Forms.Label
        Me.RadioButtonCommma = New System.Windows.Forms.RadioButton
        Me.RadioButtonSpace = New System.Windows.Forms.RadioButton
        Me.tbRX = New System.Windows.Forms.TextBox
        Me.cmRx = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmRxCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.cmRxSelextAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ButtonReadBytes = New System.Windows.Forms.Button
        Me.ButtonEraseRx = New System.Windows.Forms.Button
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.RadioButtonAddPreFixC = New System.Windows.Forms.RadioButton
        Me.RadioButtonAddPreFixB = New System.Windows.Forms.RadioButton
        Me.RadioButtonAddPreFixNone = New System.Windows.Forms.RadioButton
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.RadioButtonAddComma = New System.Windows.Forms.RadioButton
        Me.RadioButtonAddSpace = New System.Windows.Forms.RadioButton
        Me.RadioButtonAddNone = New System.Windows.Forms.RadioButton
        Me.Label11 = New System.Windows.Forms.Label
        Me.CheckBoxQuote = New System.Windows.Forms.CheckBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.ButtonEraseTx = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.ButtonWriteBytes = New System.Windows.Forms.Button
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.tbTX = New System.Windows.Forms.TextBox
        Me.cmTx = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cnTxCut = New System.Windows.Forms.ToolStripMenuItem
        Me.cmTxCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.cmTxPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.cmTxSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lbBitMode = New System.Windows.Forms.Label
        Me.ButtonDisplayChart = New System.Windows.Forms.Button
        Me.ImageList0 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.ButtonConnect = New System.Windows.Forms.Button
        Me.MenuStrip.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SignalPanel.SuspendLayout()
        Me.O7.SuspendLayout()
        Me.O6.SuspendLayout()
        Me.O5.SuspendLayout()
        Me.O4.SuspendLayout()
        Me.O3.SuspendLayout()
        Me.O2.SuspendLayout()
        Me.O1.SuspendLayout()
        Me.IO2.SuspendLayout()
        Me.IO4.SuspendLayout()
        Me.IO0.SuspendLayout()
        Me.IO1.SuspendLayout()
        Me.IO3.SuspendLayout()
        Me.IO6.SuspendLayout()
        Me.IO7.SuspendLayout()
        Me.IO5.SuspendLayout()
        Me.O0.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.cmRx.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.cmTx.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mFile, Me.mDevice, Me.cbFTDI})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(632, 30)
        Me.MenuStrip.TabIndex = 0
        Me.MenuStrip.Text = "MenuStrip1"
        '
        'mFile
        '
        Me.mFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mExit})
        Me.mFile.Name = "mFile"
        Me.mFile.Size = New System.Drawing.Size(89, 26)
        Me.mFile.Text = "ファイル (&F)"
        '
        'mExit
        '
        Me.mExit.Name = "mExit"
        Me.mExit.Size = New System.Drawing.Size(122, 22)
        Me.mExit.Text = "終了 (&X)"
        '
        'mDevice
        '
        Me.mDevice.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mFind, Me.mGetDriver})
        Me.mDevice.Name = "mDevice"
        Me.mDevice.Size = New System.Drawing.Size(91, 26)
        Me.mDevice.Text = "デバイス (&D)"
        '
        'mFind
        '
        Me.mFind.Name = "mFind"
        Me.mFind.Size = New System.Drawing.Size(270, 22)
        Me.mFind.Text = "FTDIデバイスの検索 (&S)"
        '
        'mGetDriver
        '
        Me.mGetDriver.Name = "mGetDriver"
        Me.mGetDriver.Size = New System.Drawing.Size(270, 22)
        Me.mGetDriver.Text = "メーカーのウェブサイトを開く (&W)"
        '
        'cbFTDI
        '
        Me.cbFTDI.BackColor = System.Drawing.Color.Lavender
        Me.cbFTDI.DropDownHeight = 300
        Me.cbFTDI.DropDownWidth = 400
        Me.cbFTDI.IntegralHeight = False
        Me.cbFTDI.Name = "cbFTDI"
        Me.cbFTDI.Size = New System.Drawing.Size(200, 26)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 30)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer1.Size = New System.Drawing.Size(632, 249)
        Me.SplitContainer1.SplitterDistance = 272
        Me.SplitContainer1.TabIndex = 2
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel3)
        Me.SplitContainer2.Size = New System.Drawing.Size(272, 249)
        Me.SplitContainer2.SplitterDistance = 101
        Me.SplitContainer2.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ListBox)
        Me.Panel3.Controls.Add(Me.LabelDevice)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(270, 99)
        Me.Panel3.TabIndex = 0
        '
        'ListBox
        '
        Me.ListBox.BackColor = System.Drawing.SystemColors.Info
        Me.ListBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox.FormattingEnabled = True
        Me.ListBox.ItemHeight = 12
        Me.ListBox.Location = New System.Drawing.Point(0, 25)
        Me.ListBox.Name = "ListBox"
        Me.ListBox.Size = New System.Drawing.Size(270, 64)
        Me.ListBox.TabIndex = 0
        '
        'LabelDevice
        '
        Me.LabelDevice.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelDevice.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelDevice.Location = New System.Drawing.Point(0, 0)
        Me.LabelDevice.Name = "LabelDevice"
        Me.LabelDevice.Size = New System.Drawing.Size(270, 25)
        Me.LabelDevice.TabIndex = 1
        Me.LabelDevice.Text = "検出されたデバイスのインデックスと説明"
        Me.LabelDevice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel16, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.cbLatency, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.cbMode, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.cbBaud, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lbLatency, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lbBaudRate, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lbSelectBitMode, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(270, 142)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.ForestGreen
        Me.Panel16.Controls.Add(Me.ButtonFind)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(162, 3)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(108, 29)
        Me.Panel16.TabIndex = 2
        '
        'ButtonFind
        '
        Me.ButtonFind.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonFind.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonFind.Location = New System.Drawing.Point(3, 3)
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFind.TabIndex = 3
        Me.ButtonFind.Text = "検索"
        Me.ToolTip.SetToolTip(Me.ButtonFind, "システムに接続されているFTDIデバイスを見つけます。")
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'cbLatency
        '
        Me.cbLatency.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cbLatency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLatency.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbLatency.FormattingEnabled = True
        Me.cbLatency.Location = New System.Drawing.Point(165, 113)
        Me.cbLatency.Name = "cbLatency"
        Me.cbLatency.Size = New System.Drawing.Size(63, 21)
        Me.cbLatency.TabIndex = 1
        Me.ToolTip.SetToolTip(Me.cbLatency, "必要があれば変更してください。")
        '
        'cbMode
        '
        Me.cbMode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cbMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMode.DropDownWidth = 300
        Me.cbMode.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbMode.FormattingEnabled = True
        Me.cbMode.ItemHeight = 13
        Me.cbMode.Location = New System.Drawing.Point(165, 42)
        Me.cbMode.Name = "cbMode"
        Me.cbMode.Size = New System.Drawing.Size(102, 21)
        Me.cbMode.TabIndex = 2
        '
        'cbBaud
        '
        Me.cbBaud.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cbBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBaud.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbBaud.FormattingEnabled = True
        Me.cbBaud.Items.AddRange(New Object() {"300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "38400", "57600", "115200", "230400", "460800", "921600", "1382400", "1843200", "2764800", "3686400", "5529600", "7372800"})
        Me.cbBaud.Location = New System.Drawing.Point(165, 77)
        Me.cbBaud.Name = "cbBaud"
        Me.cbBaud.Size = New System.Drawing.Size(102, 21)
        Me.cbBaud.TabIndex = 0
        Me.ToolTip.SetToolTip(Me.cbBaud, "必要があれば変更してください。")
        '
        'lbLatency
        '
        Me.lbLatency.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lbLatency.AutoSize = True
        Me.lbLatency.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbLatency.Location = New System.Drawing.Point(16, 117)
        Me.lbLatency.Name = "lbLatency"
        Me.lbLatency.Size = New System.Drawing.Size(143, 13)
        Me.lbLatency.TabIndex = 5
        Me.lbLatency.Text = "Latency Timer 値の選択"
        '
        'lbBaudRate
        '
        Me.lbBaudRate.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lbBaudRate.AutoSize = True
        Me.lbBaudRate.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbBaudRate.Location = New System.Drawing.Point(57, 81)
        Me.lbBaudRate.Name = "lbBaudRate"
        Me.lbBaudRate.Size = New System.Drawing.Size(102, 13)
        Me.lbBaudRate.TabIndex = 4
        Me.lbBaudRate.Text = "Baud rate の選択"
        '
        'lbSelectBitMode
        '
        Me.lbSelectBitMode.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lbSelectBitMode.AutoSize = True
        Me.lbSelectBitMode.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbSelectBitMode.Location = New System.Drawing.Point(61, 46)
        Me.lbSelectBitMode.Name = "lbSelectBitMode"
        Me.lbSelectBitMode.Size = New System.Drawing.Size(98, 13)
        Me.lbSelectBitMode.TabIndex = 3
        Me.lbSelectBitMode.Text = "Bit モード の選択"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.ForestGreen
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 3)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(162, 29)
        Me.Panel2.TabIndex = 6
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.IsSplitterFixed = True
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label9)
        Me.SplitContainer3.Panel1.Controls.Add(Me.SignalPanel)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.TableLayoutPanel4)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.SplitContainer3.Size = New System.Drawing.Size(356, 249)
        Me.SplitContainer3.SplitterDistance = 208
        Me.SplitContainer3.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(354, 25)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "入出力信号線の設定"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SignalPanel
        '
        Me.SignalPanel.ColumnCount = 4
        Me.SignalPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SignalPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.SignalPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.SignalPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.SignalPanel.Controls.Add(Me.O7, 2, 8)
        Me.SignalPanel.Controls.Add(Me.O6, 2, 7)
        Me.SignalPanel.Controls.Add(Me.O5, 2, 6)
        Me.SignalPanel.Controls.Add(Me.O4, 2, 5)
        Me.SignalPanel.Controls.Add(Me.O3, 2, 4)
        Me.SignalPanel.Controls.Add(Me.O2, 2, 3)
        Me.SignalPanel.Controls.Add(Me.O1, 2, 2)
        Me.SignalPanel.Controls.Add(Me.IO2, 1, 3)
        Me.SignalPanel.Controls.Add(Me.IO4, 1, 5)
        Me.SignalPanel.Controls.Add(Me.LabelDataBus, 0, 0)
        Me.SignalPanel.Controls.Add(Me.Label0, 0, 1)
        Me.SignalPanel.Controls.Add(Me.Label1, 0, 2)
        Me.SignalPanel.Controls.Add(Me.Label2, 0, 3)
        Me.SignalPanel.Controls.Add(Me.Label3, 0, 4)
        Me.SignalPanel.Controls.Add(Me.Label4, 0, 5)
        Me.SignalPanel.Controls.Add(Me.Label6, 0, 7)
        Me.SignalPanel.Controls.Add(Me.Label7, 0, 8)
        Me.SignalPanel.Controls.Add(Me.IO0, 1, 1)
        Me.SignalPanel.Controls.Add(Me.IO1, 1, 2)
        Me.SignalPanel.Controls.Add(Me.IO3, 1, 4)
        Me.SignalPanel.Controls.Add(Me.IO6, 1, 7)
        Me.SignalPanel.Controls.Add(Me.IO7, 1, 8)
        Me.SignalPanel.Controls.Add(Me.IO5, 1, 6)
        Me.SignalPanel.Controls.Add(Me.Label5, 0, 6)
        Me.SignalPanel.Controls.Add(Me.Label8, 1, 0)
        Me.SignalPanel.Controls.Add(Me.Label14, 2, 0)
        Me.SignalPanel.Controls.Add(Me.O0, 2, 1)
        Me.SignalPanel.Controls.Add(Me.Label15, 3, 0)
        Me.SignalPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SignalPanel.Enabled = False
        Me.SignalPanel.Location = New System.Drawing.Point(0, 25)
        Me.SignalPanel.Name = "SignalPanel"
        Me.SignalPanel.RowCount = 9
        Me.SignalPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.SignalPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.SignalPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.SignalPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.SignalPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.SignalPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.SignalPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.SignalPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.SignalPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.SignalPanel.Size = New System.Drawing.Size(354, 181)
        Me.SignalPanel.TabIndex = 0
        '
        'O7
        '
        Me.O7.BackColor = System.Drawing.Color.PaleTurquoise
        Me.O7.Controls.Add(Me.D7_H)
        Me.O7.Controls.Add(Me.D7_L)
        Me.O7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.O7.Location = New System.Drawing.Point(176, 160)
        Me.O7.Margin = New System.Windows.Forms.Padding(0)
        Me.O7.Name = "O7"
        Me.O7.Size = New System.Drawing.Size(106, 21)
        Me.O7.TabIndex = 24
        '
        'D7_H
        '
        Me.D7_H.AutoSize = True
        Me.D7_H.Dock = System.Windows.Forms.DockStyle.Right
        Me.D7_H.Enabled = False
        Me.D7_H.Location = New System.Drawing.Point(60, 0)
        Me.D7_H.Name = "D7_H"
        Me.D7_H.Size = New System.Drawing.Size(46, 21)
        Me.D7_H.TabIndex = 4
        Me.D7_H.Text = "Hi   "
        Me.ToolTip.SetToolTip(Me.D7_H, "出力するビットデータを High（1）に設定します。")
        Me.D7_H.UseVisualStyleBackColor = True
        '
        'D7_L
        '
        Me.D7_L.AutoSize = True
        Me.D7_L.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.D7_L.Checked = True
        Me.D7_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.D7_L.Enabled = False
        Me.D7_L.Location = New System.Drawing.Point(0, 0)
        Me.D7_L.Name = "D7_L"
        Me.D7_L.Size = New System.Drawing.Size(47, 21)
        Me.D7_L.TabIndex = 3
        Me.D7_L.TabStop = True
        Me.D7_L.Text = "   Lo"
        Me.ToolTip.SetToolTip(Me.D7_L, "出力するビットデータを Low（0）に設定します。")
        Me.D7_L.UseVisualStyleBackColor = True
        '
        'O6
        '
        Me.O6.BackColor = System.Drawing.Color.PaleTurquoise
        Me.O6.Controls.Add(Me.D6_H)
        Me.O6.Controls.Add(Me.D6_L)
        Me.O6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.O6.Location = New System.Drawing.Point(176, 140)
        Me.O6.Margin = New System.Windows.Forms.Padding(0)
        Me.O6.Name = "O6"
        Me.O6.Size = New System.Drawing.Size(106, 20)
        Me.O6.TabIndex = 23
        '
        'D6_H
        '
        Me.D6_H.AutoSize = True
        Me.D6_H.Dock = System.Windows.Forms.DockStyle.Right
        Me.D6_H.Enabled = False
        Me.D6_H.Location = New System.Drawing.Point(60, 0)
        Me.D6_H.Name = "D6_H"
        Me.D6_H.Size = New System.Drawing.Size(46, 20)
        Me.D6_H.TabIndex = 4
        Me.D6_H.Text = "Hi   "
        Me.ToolTip.SetToolTip(Me.D6_H, "出力するビットデータを High（1）に設定します。")
        Me.D6_H.UseVisualStyleBackColor = True
        '
        'D6_L
        '
        Me.D6_L.AutoSize = True
        Me.D6_L.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.D6_L.Checked = True
        Me.D6_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.D6_L.Enabled = False
        Me.D6_L.Location = New System.Drawing.Point(0, 0)
        Me.D6_L.Name = "D6_L"
        Me.D6_L.Size = New System.Drawing.Size(47, 20)
        Me.D6_L.TabIndex = 3
        Me.D6_L.TabStop = True
        Me.D6_L.Text = "   Lo"
        Me.ToolTip.SetToolTip(Me.D6_L, "出力するビットデータを Low（0）に設定します。")
        Me.D6_L.UseVisualStyleBackColor = True
        '
        'O5
        '
        Me.O5.BackColor = System.Drawing.Color.PaleTurquoise
        Me.O5.Controls.Add(Me.D5_H)
        Me.O5.Controls.Add(Me.D5_L)
        Me.O5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.O5.Location = New System.Drawing.Point(176, 120)
        Me.O5.Margin = New System.Windows.Forms.Padding(0)
        Me.O5.Name = "O5"
        Me.O5.Size = New System.Drawing.Size(106, 20)
        Me.O5.TabIndex = 22
        '
        'D5_H
        '
        Me.D5_H.AutoSize = True
        Me.D5_H.Dock = System.Windows.Forms.DockStyle.Right
        Me.D5_H.Enabled = False
        Me.D5_H.Location = New System.Drawing.Point(60, 0)
        Me.D5_H.Name = "D5_H"
        Me.D5_H.Size = New System.Drawing.Size(46, 20)
        Me.D5_H.TabIndex = 4
        Me.D5_H.Text = "Hi   "
        Me.ToolTip.SetToolTip(Me.D5_H, "出力するビットデータを High（1）に設定します。")
        Me.D5_H.UseVisualStyleBackColor = True
        '
        'D5_L
        '
        Me.D5_L.AutoSize = True
        Me.D5_L.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.D5_L.Checked = True
        Me.D5_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.D5_L.Enabled = False
        Me.D5_L.Location = New System.Drawing.Point(0, 0)
        Me.D5_L.Name = "D5_L"
        Me.D5_L.Size = New System.Drawing.Size(47, 20)
        Me.D5_L.TabIndex = 3
        Me.D5_L.TabStop = True
        Me.D5_L.Text = "   Lo"
        Me.ToolTip.SetToolTip(Me.D5_L, "出力するビットデータを Low（0）に設定します。")
        Me.D5_L.UseVisualStyleBackColor = True
        '
        'O4
        '
        Me.O4.BackColor = System.Drawing.Color.PaleTurquoise
        Me.O4.Controls.Add(Me.D4_H)
        Me.O4.Controls.Add(Me.D4_L)
        Me.O4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.O4.Location = New System.Drawing.Point(176, 100)
        Me.O4.Margin = New System.Windows.Forms.Padding(0)
        Me.O4.Name = "O4"
        Me.O4.Size = New System.Drawing.Size(106, 20)
        Me.O4.TabIndex = 21
        '
        'D4_H
        '
        Me.D4_H.AutoSize = True
        Me.D4_H.Dock = System.Windows.Forms.DockStyle.Right
        Me.D4_H.Enabled = False
        Me.D4_H.Location = New System.Drawing.Point(60, 0)
        Me.D4_H.Name = "D4_H"
        Me.D4_H.Size = New System.Drawing.Size(46, 20)
        Me.D4_H.TabIndex = 4
        Me.D4_H.Text = "Hi   "
        Me.ToolTip.SetToolTip(Me.D4_H, "出力するビットデータを High（1）に設定します。")
        Me.D4_H.UseVisualStyleBackColor = True
        '
        'D4_L
        '
        Me.D4_L.AutoSize = True
        Me.D4_L.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.D4_L.Checked = True
        Me.D4_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.D4_L.Enabled = False
        Me.D4_L.Location = New System.Drawing.Point(0, 0)
        Me.D4_L.Name = "D4_L"
        Me.D4_L.Size = New System.Drawing.Size(47, 20)
        Me.D4_L.TabIndex = 3
        Me.D4_L.TabStop = True
        Me.D4_L.Text = "   Lo"
        Me.ToolTip.SetToolTip(Me.D4_L, "出力するビットデータを Low（0）に設定します。")
        Me.D4_L.UseVisualStyleBackColor = True
        '
        'O3
        '
        Me.O3.BackColor = System.Drawing.Color.PaleTurquoise
        Me.O3.Controls.Add(Me.D3_H)
        Me.O3.Controls.Add(Me.D3_L)
        Me.O3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.O3.Location = New System.Drawing.Point(176, 80)
        Me.O3.Margin = New System.Windows.Forms.Padding(0)
        Me.O3.Name = "O3"
        Me.O3.Size = New System.Drawing.Size(106, 20)
        Me.O3.TabIndex = 20
        '
        'D3_H
        '
        Me.D3_H.AutoSize = True
        Me.D3_H.Dock = System.Windows.Forms.DockStyle.Right
        Me.D3_H.Enabled = False
        Me.D3_H.Location = New System.Drawing.Point(60, 0)
        Me.D3_H.Name = "D3_H"
        Me.D3_H.Size = New System.Drawing.Size(46, 20)
        Me.D3_H.TabIndex = 4
        Me.D3_H.Text = "Hi   "
        Me.ToolTip.SetToolTip(Me.D3_H, "出力するビットデータを High（1）に設定します。")
        Me.D3_H.UseVisualStyleBackColor = True
        '
        'D3_L
        '
        Me.D3_L.AutoSize = True
        Me.D3_L.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.D3_L.Checked = True
        Me.D3_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.D3_L.Enabled = False
        Me.D3_L.Location = New System.Drawing.Point(0, 0)
        Me.D3_L.Name = "D3_L"
        Me.D3_L.Size = New System.Drawing.Size(47, 20)
        Me.D3_L.TabIndex = 3
        Me.D3_L.TabStop = True
        Me.D3_L.Text = "   Lo"
        Me.ToolTip.SetToolTip(Me.D3_L, "出力するビットデータを Low（0）に設定します。")
        Me.D3_L.UseVisualStyleBackColor = True
        '
        'O2
        '
        Me.O2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.O2.Controls.Add(Me.D2_H)
        Me.O2.Controls.Add(Me.D2_L)
        Me.O2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.O2.Location = New System.Drawing.Point(176, 60)
        Me.O2.Margin = New System.Windows.Forms.Padding(0)
        Me.O2.Name = "O2"
        Me.O2.Size = New System.Drawing.Size(106, 20)
        Me.O2.TabIndex = 19
        '
        'D2_H
        '
        Me.D2_H.AutoSize = True
        Me.D2_H.Dock = System.Windows.Forms.DockStyle.Right
        Me.D2_H.Enabled = False
        Me.D2_H.Location = New System.Drawing.Point(60, 0)
        Me.D2_H.Name = "D2_H"
        Me.D2_H.Size = New System.Drawing.Size(46, 20)
        Me.D2_H.TabIndex = 4
        Me.D2_H.Text = "Hi   "
        Me.ToolTip.SetToolTip(Me.D2_H, "出力するビットデータを High（1）に設定します。")
        Me.D2_H.UseVisualStyleBackColor = True
        '
        'D2_L
        '
        Me.D2_L.AutoSize = True
        Me.D2_L.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.D2_L.Checked = True
        Me.D2_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.D2_L.Enabled = False
        Me.D2_L.Location = New System.Drawing.Point(0, 0)
        Me.D2_L.Name = "D2_L"
        Me.D2_L.Size = New System.Drawing.Size(47, 20)
        Me.D2_L.TabIndex = 3
        Me.D2_L.TabStop = True
        Me.D2_L.Text = "   Lo"
        Me.ToolTip.SetToolTip(Me.D2_L, "出力するビットデータを Low（0）に設定します。")
        Me.D2_L.UseVisualStyleBackColor = True
        '
        'O1
        '
        Me.O1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.O1.Controls.Add(Me.D1_H)
        Me.O1.Controls.Add(Me.D1_L)
        Me.O1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.O1.Location = New System.Drawing.Point(176, 40)
        Me.O1.Margin = New System.Windows.Forms.Padding(0)
        Me.O1.Name = "O1"
        Me.O1.Size = New System.Drawing.Size(106, 20)
        Me.O1.TabIndex = 18
        '
        'D1_H
        '
        Me.D1_H.AutoSize = True
        Me.D1_H.Dock = System.Windows.Forms.DockStyle.Right
        Me.D1_H.Enabled = False
        Me.D1_H.Location = New System.Drawing.Point(60, 0)
        Me.D1_H.Name = "D1_H"
        Me.D1_H.Size = New System.Drawing.Size(46, 20)
        Me.D1_H.TabIndex = 4
        Me.D1_H.Text = "Hi   "
        Me.ToolTip.SetToolTip(Me.D1_H, "出力するビットデータを High（1）に設定します。")
        Me.D1_H.UseVisualStyleBackColor = True
        '
        'D1_L
        '
        Me.D1_L.AutoSize = True
        Me.D1_L.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.D1_L.Checked = True
        Me.D1_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.D1_L.Enabled = False
        Me.D1_L.Location = New System.Drawing.Point(0, 0)
        Me.D1_L.Name = "D1_L"
        Me.D1_L.Size = New System.Drawing.Size(47, 20)
        Me.D1_L.TabIndex = 3
        Me.D1_L.TabStop = True
        Me.D1_L.Text = "   Lo"
        Me.ToolTip.SetToolTip(Me.D1_L, "出力するビットデータを Low（0）に設定します。")
        Me.D1_L.UseVisualStyleBackColor = True
        '
        'IO2
        '
        Me.IO2.BackColor = System.Drawing.Color.MediumAquamarine
        Me.IO2.Controls.Add(Me._D2_OUT)
        Me.IO2.Controls.Add(Me._D2_IN)
        Me.IO2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IO2.Location = New System.Drawing.Point(70, 60)
        Me.IO2.Margin = New System.Windows.Forms.Padding(0)
        Me.IO2.Name = "IO2"
        Me.IO2.Size = New System.Drawing.Size(106, 20)
        Me.IO2.TabIndex = 11
        '
        '_D2_OUT
        '
        Me._D2_OUT.AutoSize = True
        Me._D2_OUT.Dock = System.Windows.Forms.DockStyle.Right
        Me._D2_OUT.Location = New System.Drawing.Point(59, 0)
        Me._D2_OUT.Name = "_D2_OUT"
        Me._D2_OUT.Size = New System.Drawing.Size(47, 20)
        Me._D2_OUT.TabIndex = 2
        Me._D2_OUT.Text = "出力"
        Me.ToolTip.SetToolTip(Me._D2_OUT, "D2 を出力に設定します。")
        Me._D2_OUT.UseVisualStyleBackColor = True
        '
        '_D2_IN
        '
        Me._D2_IN.AutoSize = True
        Me._D2_IN.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._D2_IN.Checked = True
        Me._D2_IN.Dock = System.Windows.Forms.DockStyle.Left
        Me._D2_IN.Location = New System.Drawing.Point(0, 0)
        Me._D2_IN.Name = "_D2_IN"
        Me._D2_IN.Size = New System.Drawing.Size(47, 20)
        Me._D2_IN.TabIndex = 1
        Me._D2_IN.TabStop = True
        Me._D2_IN.Text = "入力"
        Me.ToolTip.SetToolTip(Me._D2_IN, "D2 を入力（ハイ インピーダンス）に設定します。")
        Me._D2_IN.UseVisualStyleBackColor = True
        '
        'IO4
        '
        Me.IO4.BackColor = System.Drawing.Color.MediumAquamarine
        Me.IO4.Controls.Add(Me._D4_OUT)
        Me.IO4.Controls.Add(Me._D4_IN)
        Me.IO4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IO4.Location = New System.Drawing.Point(70, 100)
        Me.IO4.Margin = New System.Windows.Forms.Padding(0)
        Me.IO4.Name = "IO4"
        Me.IO4.Size = New System.Drawing.Size(106, 20)
        Me.IO4.TabIndex = 12
        '
        '_D4_OUT
        '
        Me._D4_OUT.AutoSize = True
        Me._D4_OUT.Dock = System.Windows.Forms.DockStyle.Right
        Me._D4_OUT.Location = New System.Drawing.Point(59, 0)
        Me._D4_OUT.Name = "_D4_OUT"
        Me._D4_OUT.Size = New System.Drawing.Size(47, 20)
        Me._D4_OUT.TabIndex = 2
        Me._D4_OUT.Text = "出力"
        Me.ToolTip.SetToolTip(Me._D4_OUT, "D4 を出力に設定します。")
        Me._D4_OUT.UseVisualStyleBackColor = True
        '
        '_D4_IN
        '
        Me._D4_IN.AutoSize = True
        Me._D4_IN.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._D4_IN.Checked = True
        Me._D4_IN.Dock = System.Windows.Forms.DockStyle.Left
        Me._D4_IN.Location = New System.Drawing.Point(0, 0)
        Me._D4_IN.Name = "_D4_IN"
        Me._D4_IN.Size = New System.Drawing.Size(47, 20)
        Me._D4_IN.TabIndex = 1
        Me._D4_IN.TabStop = True
        Me._D4_IN.Text = "入力"
        Me.ToolTip.SetToolTip(Me._D4_IN, "D4 を入力（ハイ インピーダンス）に設定します。")
        Me._D4_IN.UseVisualStyleBackColor = True
        '
        'LabelDataBus
        '
        Me.LabelDataBus.AutoSize = True
        Me.LabelDataBus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelDataBus.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelDataBus.Location = New System.Drawing.Point(3, 0)
        Me.LabelDataBus.Name = "LabelDataBus"
        Me.LabelDataBus.Size = New System.Drawing.Size(64, 20)
        Me.LabelDataBus.TabIndex = 0
        Me.LabelDataBus.Text = "データビット"
        Me.LabelDataBus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.LabelDataBus, "双方向データバスのデータビットです。")
        '
        'Label0
        '
        Me.Label0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label0.AutoSize = True
        Me.Label0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label0.Location = New System.Drawing.Point(23, 23)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(24, 13)
        Me.Label0.TabIndex = 1
        Me.Label0.Text = "D0"
        Me.ToolTip.SetToolTip(Me.Label0, "データビット0")
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "D1"
        Me.ToolTip.SetToolTip(Me.Label1, "データビット1")
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "D2"
        Me.ToolTip.SetToolTip(Me.Label2, "データビット2")
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(23, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "D3"
        Me.ToolTip.SetToolTip(Me.Label3, "データビット3")
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "D4"
        Me.ToolTip.SetToolTip(Me.Label4, "データビット4")
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(23, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "D6"
        Me.ToolTip.SetToolTip(Me.Label6, "データビット6")
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(23, 164)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "D7"
        Me.ToolTip.SetToolTip(Me.Label7, "データビット7")
        '
        'IO0
        '
        Me.IO0.BackColor = System.Drawing.Color.MediumAquamarine
        Me.IO0.Controls.Add(Me._D0_OUT)
        Me.IO0.Controls.Add(Me._D0_IN)
        Me.IO0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IO0.Location = New System.Drawing.Point(70, 20)
        Me.IO0.Margin = New System.Windows.Forms.Padding(0)
        Me.IO0.Name = "IO0"
        Me.IO0.Size = New System.Drawing.Size(106, 20)
        Me.IO0.TabIndex = 9
        '
        '_D0_OUT
        '
        Me._D0_OUT.AutoSize = True
        Me._D0_OUT.Dock = System.Windows.Forms.DockStyle.Right
        Me._D0_OUT.Location = New System.Drawing.Point(59, 0)
        Me._D0_OUT.Name = "_D0_OUT"
        Me._D0_OUT.Size = New System.Drawing.Size(47, 20)
        Me._D0_OUT.TabIndex = 1
        Me._D0_OUT.Text = "出力"
        Me.ToolTip.SetToolTip(Me._D0_OUT, "D0 を出力に設定します。")
        Me._D0_OUT.UseVisualStyleBackColor = True
        '
        '_D0_IN
        '
        Me._D0_IN.AutoSize = True
        Me._D0_IN.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._D0_IN.Checked = True
        Me._D0_IN.Dock = System.Windows.Forms.DockStyle.Left
        Me._D0_IN.Location = New System.Drawing.Point(0, 0)
        Me._D0_IN.Name = "_D0_IN"
        Me._D0_IN.Size = New System.Drawing.Size(47, 20)
        Me._D0_IN.TabIndex = 0
        Me._D0_IN.TabStop = True
        Me._D0_IN.Text = "入力"
        Me.ToolTip.SetToolTip(Me._D0_IN, "D0 を入力（ハイ インピーダンス）に設定します。")
        Me._D0_IN.UseVisualStyleBackColor = True
        '
        'IO1
        '
        Me.IO1.BackColor = System.Drawing.Color.MediumAquamarine
        Me.IO1.Controls.Add(Me._D1_OUT)
        Me.IO1.Controls.Add(Me._D1_IN)
        Me.IO1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IO1.Location = New System.Drawing.Point(70, 40)
        Me.IO1.Margin = New System.Windows.Forms.Padding(0)
        Me.IO1.Name = "IO1"
        Me.IO1.Size = New System.Drawing.Size(106, 20)
        Me.IO1.TabIndex = 10
        '
        '_D1_OUT
        '
        Me._D1_OUT.AutoSize = True
        Me._D1_OUT.Dock = System.Windows.Forms.DockStyle.Right
        Me._D1_OUT.Location = New System.Drawing.Point(59, 0)
        Me._D1_OUT.Name = "_D1_OUT"
        Me._D1_OUT.Size = New System.Drawing.Size(47, 20)
        Me._D1_OUT.TabIndex = 2
        Me._D1_OUT.Text = "出力"
        Me.ToolTip.SetToolTip(Me._D1_OUT, "D1 を出力に設定します。")
        Me._D1_OUT.UseVisualStyleBackColor = True
        '
        '_D1_IN
        '
        Me._D1_IN.AutoSize = True
        Me._D1_IN.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._D1_IN.Checked = True
        Me._D1_IN.Dock = System.Windows.Forms.DockStyle.Left
        Me._D1_IN.Location = New System.Drawing.Point(0, 0)
        Me._D1_IN.Name = "_D1_IN"
        Me._D1_IN.Size = New System.Drawing.Size(47, 20)
        Me._D1_IN.TabIndex = 1
        Me._D1_IN.TabStop = True
        Me._D1_IN.Text = "入力"
        Me.ToolTip.SetToolTip(Me._D1_IN, "D1 を入力（ハイ インピーダンス）に設定します。")
        Me._D1_IN.UseVisualStyleBackColor = True
        '
        'IO3
        '
        Me.IO3.BackColor = System.Drawing.Color.MediumAquamarine
        Me.IO3.Controls.Add(Me._D3_OUT)
        Me.IO3.Controls.Add(Me._D3_IN)
        Me.IO3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IO3.Location = New System.Drawing.Point(70, 80)
        Me.IO3.Margin = New System.Windows.Forms.Padding(0)
        Me.IO3.Name = "IO3"
        Me.IO3.Size = New System.Drawing.Size(106, 20)
        Me.IO3.TabIndex = 11
        '
        '_D3_OUT
        '
        Me._D3_OUT.AutoSize = True
        Me._D3_OUT.Dock = System.Windows.Forms.DockStyle.Right
        Me._D3_OUT.Location = New System.Drawing.Point(59, 0)
        Me._D3_OUT.Name = "_D3_OUT"
        Me._D3_OUT.Size = New System.Drawing.Size(47, 20)
        Me._D3_OUT.TabIndex = 2
        Me._D3_OUT.Text = "出力"
        Me.ToolTip.SetToolTip(Me._D3_OUT, "D3 を出力に設定します。")
        Me._D3_OUT.UseVisualStyleBackColor = True
        '
        '_D3_IN
        '
        Me._D3_IN.AutoSize = True
        Me._D3_IN.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._D3_IN.Checked = True
        Me._D3_IN.Dock = System.Windows.Forms.DockStyle.Left
        Me._D3_IN.Location = New System.Drawing.Point(0, 0)
        Me._D3_IN.Name = "_D3_IN"
        Me._D3_IN.Size = New System.Drawing.Size(47, 20)
        Me._D3_IN.TabIndex = 1
        Me._D3_IN.TabStop = True
        Me._D3_IN.Text = "入力"
        Me.ToolTip.SetToolTip(Me._D3_IN, "D3 を入力（ハイ インピーダンス）に設定します。")
        Me._D3_IN.UseVisualStyleBackColor = True
        '
        'IO6
        '
        Me.IO6.BackColor = System.Drawing.Color.MediumAquamarine
        Me.IO6.Controls.Add(Me._D6_OUT)
        Me.IO6.Controls.Add(Me._D6_IN)
        Me.IO6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IO6.Location = New System.Drawing.Point(70, 140)
        Me.IO6.Margin = New System.Windows.Forms.Padding(0)
        Me.IO6.Name = "IO6"
        Me.IO6.Size = New System.Drawing.Size(106, 20)
        Me.IO6.TabIndex = 13
        '
        '_D6_OUT
        '
        Me._D6_OUT.AutoSize = True
        Me._D6_OUT.Dock = System.Windows.Forms.DockStyle.Right
        Me._D6_OUT.Location = New System.Drawing.Point(59, 0)
        Me._D6_OUT.Name = "_D6_OUT"
        Me._D6_OUT.Size = New System.Drawing.Size(47, 20)
        Me._D6_OUT.TabIndex = 2
        Me._D6_OUT.Text = "出力"
        Me.ToolTip.SetToolTip(Me._D6_OUT, "D6 を出力に設定します。")
        Me._D6_OUT.UseVisualStyleBackColor = True
        '
        '_D6_IN
        '
        Me._D6_IN.AutoSize = True
        Me._D6_IN.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._D6_IN.Checked = True
        Me._D6_IN.Dock = System.Windows.Forms.DockStyle.Left
        Me._D6_IN.Location = New System.Drawing.Point(0, 0)
        Me._D6_IN.Name = "_D6_IN"
        Me._D6_IN.Size = New System.Drawing.Size(47, 20)
        Me._D6_IN.TabIndex = 1
        Me._D6_IN.TabStop = True
        Me._D6_IN.Text = "入力"
        Me.ToolTip.SetToolTip(Me._D6_IN, "D6 を入力（ハイ インピーダンス）に設定します。")
        Me._D6_IN.UseVisualStyleBackColor = True
        '
        'IO7
        '
        Me.IO7.BackColor = System.Drawing.Color.MediumAquamarine
        Me.IO7.Controls.Add(Me._D7_OUT)
        Me.IO7.Controls.Add(Me._D7_IN)
        Me.IO7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IO7.Location = New System.Drawing.Point(70, 160)
        Me.IO7.Margin = New System.Windows.Forms.Padding(0)
        Me.IO7.Name = "IO7"
        Me.IO7.Size = New System.Drawing.Size(106, 21)
        Me.IO7.TabIndex = 14
        '
        '_D7_OUT
        '
        Me._D7_OUT.AutoSize = True
        Me._D7_OUT.Dock = System.Windows.Forms.DockStyle.Right
        Me._D7_OUT.Location = New System.Drawing.Point(59, 0)
        Me._D7_OUT.Name = "_D7_OUT"
        Me._D7_OUT.Size = New System.Drawing.Size(47, 21)
        Me._D7_OUT.TabIndex = 2
        Me._D7_OUT.Text = "出力"
        Me.ToolTip.SetToolTip(Me._D7_OUT, "D7 を出力に設定します。")
        Me._D7_OUT.UseVisualStyleBackColor = True
        '
        '_D7_IN
        '
        Me._D7_IN.AutoSize = True
        Me._D7_IN.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._D7_IN.Checked = True
        Me._D7_IN.Dock = System.Windows.Forms.DockStyle.Left
        Me._D7_IN.Location = New System.Drawing.Point(0, 0)
        Me._D7_IN.Name = "_D7_IN"
        Me._D7_IN.Size = New System.Drawing.Size(47, 21)
        Me._D7_IN.TabIndex = 1
        Me._D7_IN.TabStop = True
        Me._D7_IN.Text = "入力"
        Me.ToolTip.SetToolTip(Me._D7_IN, "D7 を入力（ハイ インピーダンス）に設定します。")
        Me._D7_IN.UseVisualStyleBackColor = True
        '
        'IO5
        '
        Me.IO5.BackColor = System.Drawing.Color.MediumAquamarine
        Me.IO5.Controls.Add(Me._D5_OUT)
        Me.IO5.Controls.Add(Me._D5_IN)
        Me.IO5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IO5.Location = New System.Drawing.Point(70, 120)
        Me.IO5.Margin = New System.Windows.Forms.Padding(0)
        Me.IO5.Name = "IO5"
        Me.IO5.Size = New System.Drawing.Size(106, 20)
        Me.IO5.TabIndex = 12
        '
        '_D5_OUT
        '
        Me._D5_OUT.AutoSize = True
        Me._D5_OUT.Dock = System.Windows.Forms.DockStyle.Right
        Me._D5_OUT.Location = New System.Drawing.Point(59, 0)
        Me._D5_OUT.Name = "_D5_OUT"
        Me._D5_OUT.Size = New System.Drawing.Size(47, 20)
        Me._D5_OUT.TabIndex = 2
        Me._D5_OUT.Text = "出力"
        Me.ToolTip.SetToolTip(Me._D5_OUT, "D5 を出力に設定します。")
        Me._D5_OUT.UseVisualStyleBackColor = True
        '
        '_D5_IN
        '
        Me._D5_IN.AutoSize = True
        Me._D5_IN.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._D5_IN.Checked = True
        Me._D5_IN.Dock = System.Windows.Forms.DockStyle.Left
        Me._D5_IN.Location = New System.Drawing.Point(0, 0)
        Me._D5_IN.Name = "_D5_IN"
        Me._D5_IN.Size = New System.Drawing.Size(47, 20)
        Me._D5_IN.TabIndex = 1
        Me._D5_IN.TabStop = True
        Me._D5_IN.Text = "入力"
        Me.ToolTip.SetToolTip(Me._D5_IN, "D5 を入力（ハイ インピーダンス）に設定します。")
        Me._D5_IN.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(23, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "D5"
        Me.ToolTip.SetToolTip(Me.Label5, "データビット5")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(70, 0)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 20)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "入出力設定"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label8, "各データビットの入出力方向を設定します。")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(176, 0)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(106, 20)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "出力信号"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'O0
        '
        Me.O0.BackColor = System.Drawing.Color.PaleTurquoise
        Me.O0.Controls.Add(Me.D0_H)
        Me.O0.Controls.Add(Me.D0_L)
        Me.O0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.O0.Location = New System.Drawing.Point(176, 20)
        Me.O0.Margin = New System.Windows.Forms.Padding(0)
        Me.O0.Name = "O0"
        Me.O0.Size = New System.Drawing.Size(106, 20)
        Me.O0.TabIndex = 17
        '
        'D0_H
        '
        Me.D0_H.AutoSize = True
        Me.D0_H.Dock = System.Windows.Forms.DockStyle.Right
        Me.D0_H.Enabled = False
        Me.D0_H.Location = New System.Drawing.Point(60, 0)
        Me.D0_H.Name = "D0_H"
        Me.D0_H.Size = New System.Drawing.Size(46, 20)
        Me.D0_H.TabIndex = 3
        Me.D0_H.Text = "Hi   "
        Me.ToolTip.SetToolTip(Me.D0_H, "出力するビットデータを High（1）に設定します。")
        Me.D0_H.UseVisualStyleBackColor = True
        '
        'D0_L
        '
        Me.D0_L.AutoSize = True
        Me.D0_L.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.D0_L.Checked = True
        Me.D0_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.D0_L.Enabled = False
        Me.D0_L.Location = New System.Drawing.Point(0, 0)
        Me.D0_L.Name = "D0_L"
        Me.D0_L.Size = New System.Drawing.Size(47, 20)
        Me.D0_L.TabIndex = 2
        Me.D0_L.TabStop = True
        Me.D0_L.Text = "   Lo"
        Me.ToolTip.SetToolTip(Me.D0_L, "出力するビットデータを Low（0）に設定します。")
        Me.D0_L.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(282, 0)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 20)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "入力信号"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label15, "ピンの状態を表示します。赤色は ‘High’ を意味します。")
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.lbPinMode, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lbOutput, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lbInput, 2, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(229, 35)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'lbPinMode
        '
        Me.lbPinMode.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbPinMode.AutoSize = True
        Me.lbPinMode.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbPinMode.Location = New System.Drawing.Point(8, 11)
        Me.lbPinMode.Name = "lbPinMode"
        Me.lbPinMode.Size = New System.Drawing.Size(74, 13)
        Me.lbPinMode.TabIndex = 0
        Me.lbPinMode.Text = "入出力: 00h"
        '
        'lbOutput
        '
        Me.lbOutput.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbOutput.AutoSize = True
        Me.lbOutput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbOutput.Location = New System.Drawing.Point(94, 11)
        Me.lbOutput.Name = "lbOutput"
        Me.lbOutput.Size = New System.Drawing.Size(61, 13)
        Me.lbOutput.TabIndex = 1
        Me.lbOutput.Text = "出力: 00h"
        '
        'lbInput
        '
        Me.lbInput.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbInput.AutoSize = True
        Me.lbInput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbInput.Location = New System.Drawing.Point(163, 11)
        Me.lbInput.Name = "lbInput"
        Me.lbInput.Size = New System.Drawing.Size(61, 13)
        Me.lbInput.TabIndex = 2
        Me.lbInput.Text = "入力: 00h"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonWriteBits, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonReadBits, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(229, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(125, 35)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'ButtonWriteBits
        '
        Me.ButtonWriteBits.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonWriteBits.Enabled = False
        Me.ButtonWriteBits.Location = New System.Drawing.Point(3, 6)
        Me.ButtonWriteBits.Name = "ButtonWriteBits"
        Me.ButtonWriteBits.Size = New System.Drawing.Size(56, 23)
        Me.ButtonWriteBits.TabIndex = 1
        Me.ButtonWriteBits.Text = "送信"
        Me.ButtonWriteBits.UseVisualStyleBackColor = True
        '
        'ButtonReadBits
        '
        Me.ButtonReadBits.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonReadBits.Enabled = False
        Me.ButtonReadBits.Location = New System.Drawing.Point(65, 6)
        Me.ButtonReadBits.Name = "ButtonReadBits"
        Me.ButtonReadBits.Size = New System.Drawing.Size(57, 23)
        Me.ButtonReadBits.TabIndex = 3
        Me.ButtonReadBits.Text = "受信"
        Me.ButtonReadBits.UseVisualStyleBackColor = True
        '
        'ButtonDisconnect
        '
        Me.ButtonDisconnect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonDisconnect.BackColor = System.Drawing.Color.OrangeRed
        Me.ButtonDisconnect.Enabled = False
        Me.ButtonDisconnect.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDisconnect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonDisconnect.ImageIndex = 0
        Me.ButtonDisconnect.ImageList = Me.ImageList1
        Me.ButtonDisconnect.Location = New System.Drawing.Point(166, 4)
        Me.ButtonDisconnect.Name = "ButtonDisconnect"
        Me.ButtonDisconnect.Size = New System.Drawing.Size(102, 34)
        Me.ButtonDisconnect.TabIndex = 1
        Me.ButtonDisconnect.Text = "切断する　"
        Me.ButtonDisconnect.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonDisconnect.UseVisualStyleBackColor = False
        Me.ButtonDisconnect.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Magenta
        Me.ImageList1.Images.SetKeyName(0, "Close.bmp")
        Me.ImageList1.Images.SetKeyName(1, "Open.bmp")
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.41401!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.55414!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.03185!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tbRX, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonReadBytes, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonEraseRx, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxQuote, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel7, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel9, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel10, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel11, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 327)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(632, 108)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel1.Controls.Add(Me.RadioButtonNone)
        Me.Panel1.Controls.Add(Me.lbTxDataFormat)
        Me.Panel1.Controls.Add(Me.LabelDelimiter)
        Me.Panel1.Controls.Add(Me.RadioButtonCommma)
        Me.Panel1.Controls.Add(Me.RadioButtonSpace)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(508, 20)
        Me.Panel1.TabIndex = 6
        '
        'RadioButtonNone
        '
        Me.RadioButtonNone.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButtonNone.AutoSize = True
        Me.RadioButtonNone.Location = New System.Drawing.Point(331, 2)
        Me.RadioButtonNone.Name = "RadioButtonNone"
        Me.RadioButtonNone.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonNone.TabIndex = 5
        Me.RadioButtonNone.TabStop = True
        Me.RadioButtonNone.Text = "なし"
        Me.RadioButtonNone.UseVisualStyleBackColor = True
        '
        'lbTxDataFormat
        '
        Me.lbTxDataFormat.AutoSize = True
        Me.lbTxDataFormat.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbTxDataFormat.Location = New System.Drawing.Point(11, 4)
        Me.lbTxDataFormat.Name = "lbTxDataFormat"
        Me.lbTxDataFormat.Size = New System.Drawing.Size(131, 13)
        Me.lbTxDataFormat.TabIndex = 4
        Me.lbTxDataFormat.Text = "送信データ形式について"
        '
        'LabelDelimiter
        '
        Me.LabelDelimiter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelDelimiter.AutoSize = True
        Me.LabelDelimiter.Location = New System.Drawing.Point(257, 4)
        Me.LabelDelimiter.Name = "LabelDelimiter"
        Me.LabelDelimiter.Size = New System.Drawing.Size(67, 12)
        Me.LabelDelimiter.TabIndex = 3
        Me.LabelDelimiter.Text = "区切り文字："
        '
        'RadioButtonCommma
        '
        Me.RadioButtonCommma.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButtonCommma.AutoSize = True
        Me.RadioButtonCommma.Location = New System.Drawing.Point(452, 2)
        Me.RadioButtonCommma.Name = "RadioButtonCommma"
        Me.RadioButtonCommma.Size = New System.Drawing.Size(49, 16)
        Me.RadioButtonCommma.TabIndex = 1
        Me.RadioButtonCommma.Text = "コンマ"
        Me.RadioButtonCommma.UseVisualStyleBackColor = True
        '
        'RadioButtonSpace
        '
        Me.RadioButtonSpace.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButtonSpace.AutoSize = True
        Me.RadioButtonSpace.Checked = True
        Me.RadioButtonSpace.Location = New System.Drawing.Point(382, 2)
        Me.RadioButtonSpace.Name = "RadioButtonSpace"
        Me.RadioButtonSpace.Size = New System.Drawing.Size(61, 16)
        Me.RadioButtonSpace.TabIndex = 2
        Me.RadioButtonSpace.TabStop = True
        Me.RadioButtonSpace.Text = "スペース"
        Me.RadioButtonSpace.UseVisualStyleBackColor = True
        '
        'tbRX
        '
        Me.tbRX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.tbRX.ContextMenuStrip = Me.cmRx
        Me.tbRX.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbRX.ForeColor = System.Drawing.Color.RoyalBlue
        Me.tbRX.Location = New System.Drawing.Point(5, 79)
        Me.tbRX.MaxLength = 190465
        Me.tbRX.Name = "tbRX"
        Me.tbRX.Size = New System.Drawing.Size(498, 22)
        Me.tbRX.TabIndex = 1
        Me.tbRX.Text = "受信データが表示されます。"
        '
        'cmRx
        '
        Me.cmRx.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmRxCopy, Me.cmRxSelextAll})
        Me.cmRx.Name = "cmRx"
        Me.cmRx.Size = New System.Drawing.Size(159, 48)
        '
        'cmRxCopy
        '
        Me.cmRxCopy.Name = "cmRxCopy"
        Me.cmRxCopy.Size = New System.Drawing.Size(158, 22)
        Me.cmRxCopy.Text = "コピー (&C)"
        '
        'cmRxSelextAll
        '
        Me.cmRxSelextAll.Name = "cmRxSelextAll"
        Me.cmRxSelextAll.Size = New System.Drawing.Size(158, 22)
        Me.cmRxSelextAll.Text = "すべて選択 (&A)"
        '
        'ButtonReadBytes
        '
        Me.ButtonReadBytes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonReadBytes.Enabled = False
        Me.ButtonReadBytes.Location = New System.Drawing.Point(511, 78)
        Me.ButtonReadBytes.Name = "ButtonReadBytes"
        Me.ButtonReadBytes.Size = New System.Drawing.Size(54, 23)
        Me.ButtonReadBytes.TabIndex = 5
        Me.ButtonReadBytes.Text = "受信"
        Me.ButtonReadBytes.UseVisualStyleBackColor = True
        '
        'ButtonEraseRx
        '
        Me.ButtonEraseRx.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonEraseRx.Location = New System.Drawing.Point(571, 78)
        Me.ButtonEraseRx.Name = "ButtonEraseRx"
        Me.ButtonEraseRx.Size = New System.Drawing.Size(57, 23)
        Me.ButtonEraseRx.TabIndex = 8
        Me.ButtonEraseRx.Text = "消去"
        Me.ToolTip.SetToolTip(Me.ButtonEraseRx, "表示されている受信データを消去します。")
        Me.ButtonEraseRx.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 46.41434!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 53.58566!))
        Me.TableLayoutPanel5.Controls.Add(Me.Panel4, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Panel5, 1, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 52)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(508, 20)
        Me.TableLayoutPanel5.TabIndex = 11
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.RadioButtonAddPreFixC)
        Me.Panel4.Controls.Add(Me.RadioButtonAddPreFixB)
        Me.Panel4.Controls.Add(Me.RadioButtonAddPreFixNone)
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(226, 20)
        Me.Panel4.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(4, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 12)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "プレフィックス："
        '
        'RadioButtonAddPreFixC
        '
        Me.RadioButtonAddPreFixC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButtonAddPreFixC.AutoSize = True
        Me.RadioButtonAddPreFixC.Location = New System.Drawing.Point(131, 2)
        Me.RadioButtonAddPreFixC.Name = "RadioButtonAddPreFixC"
        Me.RadioButtonAddPreFixC.Size = New System.Drawing.Size(35, 16)
        Me.RadioButtonAddPreFixC.TabIndex = 8
        Me.RadioButtonAddPreFixC.Text = "0x"
        Me.ToolTip.SetToolTip(Me.RadioButtonAddPreFixC, "プレフィックスとして 0x を付加します。" & vbCrLf & "例：0xAA,0x55")
        Me.RadioButtonAddPreFixC.UseVisualStyleBackColor = True
        '
        'RadioButtonAddPreFixB
        '
        Me.RadioButtonAddPreFixB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButtonAddPreFixB.AutoSize = True
        Me.RadioButtonAddPreFixB.Location = New System.Drawing.Point(177, 2)
        Me.RadioButtonAddPreFixB.Name = "RadioButtonAddPreFixB"
        Me.RadioButtonAddPreFixB.Size = New System.Drawing.Size(38, 16)
        Me.RadioButtonAddPreFixB.TabIndex = 7
        Me.RadioButtonAddPreFixB.Text = "&&H"
        Me.ToolTip.SetToolTip(Me.RadioButtonAddPreFixB, "プレフィックスとして &H を付加します。" & vbCrLf & "例：&HAA,&H55")
        Me.RadioButtonAddPreFixB.UseVisualStyleBackColor = True
        '
        'RadioButtonAddPreFixNone
        '
        Me.RadioButtonAddPreFixNone.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButtonAddPreFixNone.AutoSize = True
        Me.RadioButtonAddPreFixNone.Checked = True
        Me.RadioButtonAddPreFixNone.Location = New System.Drawing.Point(78, 2)
        Me.RadioButtonAddPreFixNone.Name = "RadioButtonAddPreFixNone"
        Me.RadioButtonAddPreFixNone.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonAddPreFixNone.TabIndex = 6
        Me.RadioButtonAddPreFixNone.TabStop = True
        Me.RadioButtonAddPreFixNone.Text = "なし"
        Me.ToolTip.SetToolTip(Me.RadioButtonAddPreFixNone, "プレフィックスを付加しません。")
        Me.RadioButtonAddPreFixNone.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.RadioButtonAddComma)
        Me.Panel5.Controls.Add(Me.RadioButtonAddSpace)
        Me.Panel5.Controls.Add(Me.RadioButtonAddNone)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(235, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(273, 20)
        Me.Panel5.TabIndex = 12
        '
        'RadioButtonAddComma
        '
        Me.RadioButtonAddComma.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButtonAddComma.AutoSize = True
        Me.RadioButtonAddComma.Location = New System.Drawing.Point(219, 2)
        Me.RadioButtonAddComma.Name = "RadioButtonAddComma"
        Me.RadioButtonAddComma.Size = New System.Drawing.Size(49, 16)
        Me.RadioButtonAddComma.TabIndex = 8
        Me.RadioButtonAddComma.Text = "コンマ"
        Me.RadioButtonAddComma.UseVisualStyleBackColor = True
        '
        'RadioButtonAddSpace
        '
        Me.RadioButtonAddSpace.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButtonAddSpace.AutoSize = True
        Me.RadioButtonAddSpace.Checked = True
        Me.RadioButtonAddSpace.Location = New System.Drawing.Point(148, 2)
        Me.RadioButtonAddSpace.Name = "RadioButtonAddSpace"
        Me.RadioButtonAddSpace.Size = New System.Drawing.Size(61, 16)
        Me.RadioButtonAddSpace.TabIndex = 7
        Me.RadioButtonAddSpace.TabStop = True
        Me.RadioButtonAddSpace.Text = "スペース"
        Me.RadioButtonAddSpace.UseVisualStyleBackColor = True
        '
        'RadioButtonAddNone
        '
        Me.RadioButtonAddNone.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButtonAddNone.AutoSize = True
        Me.RadioButtonAddNone.Location = New System.Drawing.Point(97, 2)
        Me.RadioButtonAddNone.Name = "RadioButtonAddNone"
        Me.RadioButtonAddNone.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonAddNone.TabIndex = 6
        Me.RadioButtonAddNone.TabStop = True
        Me.RadioButtonAddNone.Text = "なし"
        Me.RadioButtonAddNone.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(23, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 12)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "区切り文字："
        '
        'CheckBoxQuote
        '
        Me.CheckBoxQuote.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBoxQuote.AutoSize = True
        Me.CheckBoxQuote.Location = New System.Drawing.Point(521, 55)
        Me.CheckBoxQuote.Margin = New System.Windows.Forms.Padding(6, 3, 4, 4)
        Me.CheckBoxQuote.Name = "CheckBoxQuote"
        Me.CheckBoxQuote.Size = New System.Drawing.Size(36, 13)
        Me.CheckBoxQuote.TabIndex = 12
        Me.CheckBoxQuote.Text = """"""
        Me.ToolTip.SetToolTip(Me.CheckBoxQuote, "ダブルクォートを付加します。区切り文字はコンマになります。")
        Me.CheckBoxQuote.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel7.Location = New System.Drawing.Point(568, 0)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(64, 20)
        Me.Panel7.TabIndex = 13
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel8.Location = New System.Drawing.Point(508, 0)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(60, 20)
        Me.Panel8.TabIndex = 14
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel9.Controls.Add(Me.ButtonEraseTx)
        Me.Panel9.Location = New System.Drawing.Point(568, 20)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(64, 32)
        Me.Panel9.TabIndex = 15
        '
        'ButtonEraseTx
        '
        Me.ButtonEraseTx.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonEraseTx.Location = New System.Drawing.Point(4, 5)
        Me.ButtonEraseTx.Name = "ButtonEraseTx"
        Me.ButtonEraseTx.Size = New System.Drawing.Size(57, 23)
        Me.ButtonEraseTx.TabIndex = 7
        Me.ButtonEraseTx.Text = "消去"
        Me.ToolTip.SetToolTip(Me.ButtonEraseTx, "表示されている送信データを消去します。")
        Me.ButtonEraseTx.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel10.Controls.Add(Me.ButtonWriteBytes)
        Me.Panel10.Location = New System.Drawing.Point(508, 20)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(60, 32)
        Me.Panel10.TabIndex = 16
        '
        'ButtonWriteBytes
        '
        Me.ButtonWriteBytes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonWriteBytes.Enabled = False
        Me.ButtonWriteBytes.Location = New System.Drawing.Point(3, 5)
        Me.ButtonWriteBytes.Name = "ButtonWriteBytes"
        Me.ButtonWriteBytes.Size = New System.Drawing.Size(54, 23)
        Me.ButtonWriteBytes.TabIndex = 4
        Me.ButtonWriteBytes.Text = "送信"
        Me.ButtonWriteBytes.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel11.Controls.Add(Me.tbTX)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 20)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(508, 32)
        Me.Panel11.TabIndex = 17
        '
        'tbTX
        '
        Me.tbTX.ContextMenuStrip = Me.cmTx
        Me.tbTX.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbTX.Location = New System.Drawing.Point(5, 5)
        Me.tbTX.MaxLength = 190465
        Me.tbTX.Name = "tbTX"
        Me.tbTX.Size = New System.Drawing.Size(498, 22)
        Me.tbTX.TabIndex = 0
        '
        'cmTx
        '
        Me.cmTx.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cnTxCut, Me.cmTxCopy, Me.cmTxPaste, Me.cmTxSelectAll})
        Me.cmTx.Name = "cmSend"
        Me.cmTx.Size = New System.Drawing.Size(159, 92)
        '
        'cnTxCut
        '
        Me.cnTxCut.Name = "cnTxCut"
        Me.cnTxCut.Size = New System.Drawing.Size(158, 22)
        Me.cnTxCut.Text = "切り取り (&T)"
        '
        'cmTxCopy
        '
        Me.cmTxCopy.Name = "cmTxCopy"
        Me.cmTxCopy.Size = New System.Drawing.Size(158, 22)
        Me.cmTxCopy.Text = "コピー (&C)"
        '
        'cmTxPaste
        '
        Me.cmTxPaste.Name = "cmTxPaste"
        Me.cmTxPaste.Size = New System.Drawing.Size(158, 22)
        Me.cmTxPaste.Text = "貼り付け (&P)"
        '
        'cmTxSelectAll
        '
        Me.cmTxSelectAll.Name = "cmTxSelectAll"
        Me.cmTxSelectAll.Size = New System.Drawing.Size(158, 22)
        Me.cmTxSelectAll.Text = "すべて選択 (&A)"
        '
        'lbBitMode
        '
        Me.lbBitMode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbBitMode.AutoSize = True
        Me.lbBitMode.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbBitMode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbBitMode.Location = New System.Drawing.Point(12, 13)
        Me.lbBitMode.Name = "lbBitMode"
        Me.lbBitMode.Size = New System.Drawing.Size(131, 15)
        Me.lbBitMode.TabIndex = 4
        Me.lbBitMode.Text = "Bit モード：Unknown"
        Me.ToolTip.SetToolTip(Me.lbBitMode, "Bit Bang モード")
        '
        'ButtonDisplayChart
        '
        Me.ButtonDisplayChart.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDisplayChart.Image = My.Resources.Resources.Chart
        Me.ButtonDisplayChart.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonDisplayChart.Location = New System.Drawing.Point(512, 1)
        Me.ButtonDisplayChart.Name = "ButtonDisplayChart"
        Me.ButtonDisplayChart.Size = New System.Drawing.Size(111, 40)
        Me.ButtonDisplayChart.TabIndex = 12
        Me.ButtonDisplayChart.Text = "チャート表示"
        Me.ButtonDisplayChart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.ButtonDisplayChart, "受信したデータを図示します。")
        Me.ButtonDisplayChart.UseVisualStyleBackColor = True
        '
        'ImageList0
        '
        Me.ImageList0.ImageStream = CType(resources.GetObject("ImageList0.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList0.TransparentColor = System.Drawing.Color.Magenta
        Me.ImageList0.Images.SetKeyName(0, "OFF.bmp")
        Me.ImageList0.Images.SetKeyName(1, "ON.bmp")
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel6.Controls.Add(Me.ButtonDisplayChart)
        Me.Panel6.Controls.Add(Me.lbBitMode)
        Me.Panel6.Controls.Add(Me.ButtonConnect)
        Me.Panel6.Controls.Add(Me.ButtonDisconnect)
        Me.Panel6.Location = New System.Drawing.Point(0, 281)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(633, 43)
        Me.Panel6.TabIndex = 5
        '
        'ButtonConnect
        '
        Me.ButtonConnect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonConnect.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonConnect.Enabled = False
        Me.ButtonConnect.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonConnect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonConnect.ImageIndex = 1
        Me.ButtonConnect.ImageList = Me.ImageList1
        Me.ButtonConnect.Location = New System.Drawing.Point(166, 4)
        Me.ButtonConnect.Name = "ButtonConnect"
        Me.ButtonConnect.Size = New System.Drawing.Size(102, 34)
        Me.ButtonConnect.TabIndex = 0
        Me.ButtonConnect.Text = "接続する　"
        Me.ButtonConnect.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonConnect.UseVisualStyleBackColor = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 434)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.MenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(648, 472)
        Me.MinimumSize = New System.Drawing.Size(648, 472)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bit Banging Test"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SignalPanel.ResumeLayout(False)
        Me.SignalPanel.PerformLayout()
        Me.O7.ResumeLayout(False)
        Me.O7.PerformLayout()
        Me.O6.ResumeLayout(False)
        Me.O6.PerformLayout()
        Me.O5.ResumeLayout(False)
        Me.O5.PerformLayout()
        Me.O4.ResumeLayout(False)
        Me.O4.PerformLayout()
        Me.O3.ResumeLayout(False)
        Me.O3.PerformLayout()
        Me.O2.ResumeLayout(False)
        Me.O2.PerformLayout()
        Me.O1.ResumeLayout(False)
        Me.O1.PerformLayout()
        Me.IO2.ResumeLayout(False)
        Me.IO2.PerformLayout()
        Me.IO4.ResumeLayout(False)
        Me.IO4.PerformLayout()
        Me.IO0.ResumeLayout(False)
        Me.IO0.PerformLayout()
        Me.IO1.ResumeLayout(False)
        Me.IO1.PerformLayout()
        Me.IO3.ResumeLayout(False)
        Me.IO3.PerformLayout()
        Me.IO6.ResumeLayout(False)
        Me.IO6.PerformLayout()
        Me.IO7.ResumeLayout(False)
        Me.IO7.PerformLayout()
        Me.IO5.ResumeLayout(False)
        Me.IO5.PerformLayout()
        Me.O0.ResumeLayout(False)
        Me.O0.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.cmRx.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.cmTx.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip As MenuStrip
    Friend WithEvents mFile As ToolStripMenuItem
    Friend WithEvents mExit As ToolStripMenuItem
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents ListBox As System.Windows.Forms.ListBox
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SignalPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelDataBus As System.Windows.Forms.Label
    Friend WithEvents Label0 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents IO0 As System.Windows.Forms.Panel
    Friend WithEvents IO1 As System.Windows.Forms.Panel
    Friend WithEvents IO2 As System.Windows.Forms.Panel
    Friend WithEvents IO3 As System.Windows.Forms.Panel
    Friend WithEvents IO4 As System.Windows.Forms.Panel
    Friend WithEvents IO5 As System.Windows.Forms.Panel
    Friend WithEvents IO6 As System.Windows.Forms.Panel
    Friend WithEvents IO7 As System.Windows.Forms.Panel
    Friend WithEvents _D2_OUT As System.Windows.Forms.RadioButton
    Friend WithEvents _D2_IN As System.Windows.Forms.RadioButton
    Friend WithEvents _D4_OUT As System.Windows.Forms.RadioButton
    Friend WithEvents _D4_IN As System.Windows.Forms.RadioButton
    Friend WithEvents _D0_OUT As System.Windows.Forms.RadioButton
    Friend WithEvents _D0_IN As System.Windows.Forms.RadioButton
    Friend WithEvents _D1_OUT As System.Windows.Forms.RadioButton
    Friend WithEvents _D1_IN As System.Windows.Forms.RadioButton
    Friend WithEvents _D3_OUT As System.Windows.Forms.RadioButton
    Friend WithEvents _D3_IN As System.Windows.Forms.RadioButton
    Friend WithEvents _D6_OUT As System.Windows.Forms.RadioButton
    Friend WithEvents _D6_IN As System.Windows.Forms.RadioButton
    Friend WithEvents _D7_OUT As System.Windows.Forms.RadioButton
    Friend WithEvents _D7_IN As System.Windows.Forms.RadioButton
    Friend WithEvents _D5_OUT As System.Windows.Forms.RadioButton
    Friend WithEvents _D5_IN As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonFind As System.Windows.Forms.Button
    Friend WithEvents tbRX As System.Windows.Forms.TextBox
    Friend WithEvents tbTX As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonConnect As System.Windows.Forms.Button
    Friend WithEvents ButtonWriteBits As System.Windows.Forms.Button
    Friend WithEvents cmTx As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmTxPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioButtonSpace As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCommma As System.Windows.Forms.RadioButton
    Friend WithEvents cbMode As System.Windows.Forms.ComboBox
    Friend WithEvents cbLatency As System.Windows.Forms.ComboBox
    Friend WithEvents cbBaud As System.Windows.Forms.ComboBox
    Friend WithEvents lbLatency As System.Windows.Forms.Label
    Friend WithEvents lbBaudRate As System.Windows.Forms.Label
    Friend WithEvents lbSelectBitMode As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents O7 As System.Windows.Forms.Panel
    Friend WithEvents O6 As System.Windows.Forms.Panel
    Friend WithEvents O5 As System.Windows.Forms.Panel
    Friend WithEvents O4 As System.Windows.Forms.Panel
    Friend WithEvents O3 As System.Windows.Forms.Panel
    Friend WithEvents O2 As System.Windows.Forms.Panel
    Friend WithEvents O1 As System.Windows.Forms.Panel
    Friend WithEvents O0 As System.Windows.Forms.Panel
    Friend WithEvents D7_H As System.Windows.Forms.RadioButton
    Friend WithEvents D7_L As System.Windows.Forms.RadioButton
    Friend WithEvents D6_H As System.Windows.Forms.RadioButton
    Friend WithEvents D6_L As System.Windows.Forms.RadioButton
    Friend WithEvents D5_H As System.Windows.Forms.RadioButton
    Friend WithEvents D5_L As System.Windows.Forms.RadioButton
    Friend WithEvents D4_H As System.Windows.Forms.RadioButton
    Friend WithEvents D4_L As System.Windows.Forms.RadioButton
    Friend WithEvents D3_H As System.Windows.Forms.RadioButton
    Friend WithEvents D3_L As System.Windows.Forms.RadioButton
    Friend WithEvents D2_H As System.Windows.Forms.RadioButton
    Friend WithEvents D2_L As System.Windows.Forms.RadioButton
    Friend WithEvents D1_H As System.Windows.Forms.RadioButton
    Friend WithEvents D1_L As System.Windows.Forms.RadioButton
    Friend WithEvents D0_H As System.Windows.Forms.RadioButton
    Friend WithEvents D0_L As System.Windows.Forms.RadioButton
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents ButtonDisconnect As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ImageList0 As System.Windows.Forms.ImageList
    Friend WithEvents ButtonReadBits As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonWriteBytes As System.Windows.Forms.Button
    Friend WithEvents ButtonReadBytes As System.Windows.Forms.Button
    Friend WithEvents LabelDelimiter As System.Windows.Forms.Label
    Friend WithEvents ButtonEraseTx As System.Windows.Forms.Button
    Friend WithEvents ButtonEraseRx As System.Windows.Forms.Button
    Friend WithEvents cbFTDI As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents LabelDevice As System.Windows.Forms.Label
    Friend WithEvents mDevice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbBitMode As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbPinMode As System.Windows.Forms.Label
    Friend WithEvents lbOutput As System.Windows.Forms.Label
    Friend WithEvents lbInput As System.Windows.Forms.Label
    Friend WithEvents cmTxCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmTxSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cnTxCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmRx As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmRxCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmRxSelextAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents lbTxDataFormat As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNone As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonAddPreFixC As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAddPreFixB As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAddPreFixNone As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonAddComma As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAddSpace As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAddNone As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxQuote As System.Windows.Forms.CheckBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents mGetDriver As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents ButtonDisplayChart As System.Windows.Forms.Button

End Class
