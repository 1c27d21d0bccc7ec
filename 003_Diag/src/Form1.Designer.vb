Namespace Diag
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tpgDIO = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblInput = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblOutput = New System.Windows.Forms.Label()
        Me.gbxInput = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.pbIn1 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.pbIn2 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.pbIn3 = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.pbIn4 = New System.Windows.Forms.PictureBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.pbIn5 = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.pbIn6 = New System.Windows.Forms.PictureBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.pbIn7 = New System.Windows.Forms.PictureBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.pbIn8 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pbIn9 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.pbIn10 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pbIn11 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.pbIn12 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.pbIn13 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.pbIn14 = New System.Windows.Forms.PictureBox()
        Me.pbIn16 = New System.Windows.Forms.PictureBox()
        Me.pbIn15 = New System.Windows.Forms.PictureBox()
        Me.gbxOutput = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pbOut7 = New System.Windows.Forms.PictureBox()
        Me.pbOut3 = New System.Windows.Forms.PictureBox()
        Me.pbOut6 = New System.Windows.Forms.PictureBox()
        Me.pbOut16 = New System.Windows.Forms.PictureBox()
        Me.pbOut4 = New System.Windows.Forms.PictureBox()
        Me.pbOut13 = New System.Windows.Forms.PictureBox()
        Me.pbOut11 = New System.Windows.Forms.PictureBox()
        Me.pbOut15 = New System.Windows.Forms.PictureBox()
        Me.pbOut5 = New System.Windows.Forms.PictureBox()
        Me.pbOut9 = New System.Windows.Forms.PictureBox()
        Me.pbOut14 = New System.Windows.Forms.PictureBox()
        Me.pbOut1 = New System.Windows.Forms.PictureBox()
        Me.pbOut2 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.pbOut8 = New System.Windows.Forms.PictureBox()
        Me.pbOut12 = New System.Windows.Forms.PictureBox()
        Me.pbOut10 = New System.Windows.Forms.PictureBox()
        Me.nudActive = New System.Windows.Forms.NumericUpDown()
        Me.tbxTotal = New System.Windows.Forms.TextBox()
        Me.lblActive = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.tpgDA = New System.Windows.Forms.TabPage()
        Me.gbxDa1 = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.tbrDa1 = New System.Windows.Forms.TrackBar()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.tbxDa1 = New System.Windows.Forms.TextBox()
        Me.gbxDa0 = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.tbrDa0 = New System.Windows.Forms.TrackBar()
        Me.tbxDa0 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.tpgAD = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cbxSelCh2 = New System.Windows.Forms.ComboBox()
        Me.cbxSelCh1 = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.tbxADC0 = New System.Windows.Forms.TextBox()
        Me.tbxADC1 = New System.Windows.Forms.TextBox()
        Me.lblYDown = New System.Windows.Forms.Label()
        Me.lblYup = New System.Windows.Forms.Label()
        Me.pbGB = New System.Windows.Forms.PictureBox()
        Me.tpgConDio = New System.Windows.Forms.TabPage()
        Me.pbPinDio = New System.Windows.Forms.PictureBox()
        Me.tpgConAD = New System.Windows.Forms.TabPage()
        Me.pbPinAD = New System.Windows.Forms.PictureBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.tstTotal = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.tscActive = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbActive = New System.Windows.Forms.ToolStripButton()
        Me.tsbExit = New System.Windows.Forms.ToolStripButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.tpgDIO.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbxInput.SuspendLayout()
        CType(Me.pbIn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxOutput.SuspendLayout()
        CType(Me.pbOut7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudActive, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpgDA.SuspendLayout()
        Me.gbxDa1.SuspendLayout()
        CType(Me.tbrDa1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxDa0.SuspendLayout()
        CType(Me.tbrDa0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpgAD.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.pbGB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpgConDio.SuspendLayout()
        CType(Me.pbPinDio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpgConAD.SuspendLayout()
        CType(Me.pbPinAD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpgDIO)
        Me.TabControl1.Controls.Add(Me.tpgDA)
        Me.TabControl1.Controls.Add(Me.tpgAD)
        Me.TabControl1.Controls.Add(Me.tpgConDio)
        Me.TabControl1.Controls.Add(Me.tpgConAD)
        Me.TabControl1.Location = New System.Drawing.Point(1, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(428, 499)
        Me.TabControl1.TabIndex = 0
        '
        'tpgDIO
        '
        Me.tpgDIO.Controls.Add(Me.GroupBox1)
        Me.tpgDIO.Controls.Add(Me.gbxInput)
        Me.tpgDIO.Controls.Add(Me.gbxOutput)
        Me.tpgDIO.Controls.Add(Me.nudActive)
        Me.tpgDIO.Controls.Add(Me.tbxTotal)
        Me.tpgDIO.Controls.Add(Me.lblActive)
        Me.tpgDIO.Controls.Add(Me.lblTotal)
        Me.tpgDIO.Location = New System.Drawing.Point(4, 21)
        Me.tpgDIO.Name = "tpgDIO"
        Me.tpgDIO.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgDIO.Size = New System.Drawing.Size(420, 474)
        Me.tpgDIO.TabIndex = 0
        Me.tpgDIO.Text = "Digital I/O"
        Me.tpgDIO.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblInput)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblOutput)
        Me.GroupBox1.Location = New System.Drawing.Point(230, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(164, 258)
        Me.GroupBox1.TabIndex = 235
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Digital Value"
        '
        'lblInput
        '
        Me.lblInput.AutoSize = True
        Me.lblInput.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblInput.Location = New System.Drawing.Point(32, 227)
        Me.lblInput.Name = "lblInput"
        Me.lblInput.Size = New System.Drawing.Size(0, 19)
        Me.lblInput.TabIndex = 236
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 19)
        Me.Label1.TabIndex = 235
        Me.Label1.Text = "Output Value(HEX)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 19)
        Me.Label2.TabIndex = 232
        Me.Label2.Text = "Input Value(HEX)"
        '
        'lblOutput
        '
        Me.lblOutput.AutoSize = True
        Me.lblOutput.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblOutput.Location = New System.Drawing.Point(32, 85)
        Me.lblOutput.Name = "lblOutput"
        Me.lblOutput.Size = New System.Drawing.Size(0, 19)
        Me.lblOutput.TabIndex = 233
        '
        'gbxInput
        '
        Me.gbxInput.Controls.Add(Me.Label26)
        Me.gbxInput.Controls.Add(Me.Label25)
        Me.gbxInput.Controls.Add(Me.Label27)
        Me.gbxInput.Controls.Add(Me.pbIn1)
        Me.gbxInput.Controls.Add(Me.Label28)
        Me.gbxInput.Controls.Add(Me.pbIn2)
        Me.gbxInput.Controls.Add(Me.Label29)
        Me.gbxInput.Controls.Add(Me.pbIn3)
        Me.gbxInput.Controls.Add(Me.Label30)
        Me.gbxInput.Controls.Add(Me.pbIn4)
        Me.gbxInput.Controls.Add(Me.Label31)
        Me.gbxInput.Controls.Add(Me.pbIn5)
        Me.gbxInput.Controls.Add(Me.Label32)
        Me.gbxInput.Controls.Add(Me.pbIn6)
        Me.gbxInput.Controls.Add(Me.Label33)
        Me.gbxInput.Controls.Add(Me.pbIn7)
        Me.gbxInput.Controls.Add(Me.Label34)
        Me.gbxInput.Controls.Add(Me.pbIn8)
        Me.gbxInput.Controls.Add(Me.Label19)
        Me.gbxInput.Controls.Add(Me.pbIn9)
        Me.gbxInput.Controls.Add(Me.Label20)
        Me.gbxInput.Controls.Add(Me.pbIn10)
        Me.gbxInput.Controls.Add(Me.Label21)
        Me.gbxInput.Controls.Add(Me.pbIn11)
        Me.gbxInput.Controls.Add(Me.Label22)
        Me.gbxInput.Controls.Add(Me.pbIn12)
        Me.gbxInput.Controls.Add(Me.Label23)
        Me.gbxInput.Controls.Add(Me.pbIn13)
        Me.gbxInput.Controls.Add(Me.Label24)
        Me.gbxInput.Controls.Add(Me.pbIn14)
        Me.gbxInput.Controls.Add(Me.pbIn16)
        Me.gbxInput.Controls.Add(Me.pbIn15)
        Me.gbxInput.Location = New System.Drawing.Point(7, 147)
        Me.gbxInput.Name = "gbxInput"
        Me.gbxInput.Size = New System.Drawing.Size(217, 117)
        Me.gbxInput.TabIndex = 230
        Me.gbxInput.TabStop = False
        Me.gbxInput.Text = "Digital Input"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 18)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(18, 19)
        Me.Label26.TabIndex = 213
        Me.Label26.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label25.Location = New System.Drawing.Point(33, 17)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(18, 19)
        Me.Label25.TabIndex = 214
        Me.Label25.Text = "1"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label27.Location = New System.Drawing.Point(188, 62)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 19)
        Me.Label27.TabIndex = 228
        Me.Label27.Text = "F"
        '
        'pbIn1
        '
        Me.pbIn1.Location = New System.Drawing.Point(6, 39)
        Me.pbIn1.Name = "pbIn1"
        Me.pbIn1.Size = New System.Drawing.Size(20, 20)
        Me.pbIn1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbIn1.TabIndex = 196
        Me.pbIn1.TabStop = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label28.Location = New System.Drawing.Point(161, 62)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 19)
        Me.Label28.TabIndex = 227
        Me.Label28.Text = "E"
        '
        'pbIn2
        '
        Me.pbIn2.Location = New System.Drawing.Point(31, 39)
        Me.pbIn2.Name = "pbIn2"
        Me.pbIn2.Size = New System.Drawing.Size(20, 20)
        Me.pbIn2.TabIndex = 195
        Me.pbIn2.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label29.Location = New System.Drawing.Point(133, 62)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(22, 19)
        Me.Label29.TabIndex = 226
        Me.Label29.Text = "D"
        '
        'pbIn3
        '
        Me.pbIn3.Location = New System.Drawing.Point(57, 39)
        Me.pbIn3.Name = "pbIn3"
        Me.pbIn3.Size = New System.Drawing.Size(20, 20)
        Me.pbIn3.TabIndex = 205
        Me.pbIn3.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label30.Location = New System.Drawing.Point(108, 62)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(21, 19)
        Me.Label30.TabIndex = 225
        Me.Label30.Text = "C"
        '
        'pbIn4
        '
        Me.pbIn4.Location = New System.Drawing.Point(83, 39)
        Me.pbIn4.Name = "pbIn4"
        Me.pbIn4.Size = New System.Drawing.Size(20, 20)
        Me.pbIn4.TabIndex = 210
        Me.pbIn4.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label31.Location = New System.Drawing.Point(82, 62)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(21, 19)
        Me.Label31.TabIndex = 224
        Me.Label31.Text = "B"
        '
        'pbIn5
        '
        Me.pbIn5.Location = New System.Drawing.Point(109, 39)
        Me.pbIn5.Name = "pbIn5"
        Me.pbIn5.Size = New System.Drawing.Size(20, 20)
        Me.pbIn5.TabIndex = 204
        Me.pbIn5.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label32.Location = New System.Drawing.Point(55, 62)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(22, 19)
        Me.Label32.TabIndex = 223
        Me.Label32.Text = "A"
        '
        'pbIn6
        '
        Me.pbIn6.Location = New System.Drawing.Point(135, 39)
        Me.pbIn6.Name = "pbIn6"
        Me.pbIn6.Size = New System.Drawing.Size(20, 20)
        Me.pbIn6.TabIndex = 206
        Me.pbIn6.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label33.Location = New System.Drawing.Point(34, 62)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(18, 19)
        Me.Label33.TabIndex = 222
        Me.Label33.Text = "9"
        '
        'pbIn7
        '
        Me.pbIn7.Location = New System.Drawing.Point(161, 39)
        Me.pbIn7.Name = "pbIn7"
        Me.pbIn7.Size = New System.Drawing.Size(20, 20)
        Me.pbIn7.TabIndex = 203
        Me.pbIn7.TabStop = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 62)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(18, 19)
        Me.Label34.TabIndex = 221
        Me.Label34.Text = "8"
        '
        'pbIn8
        '
        Me.pbIn8.Location = New System.Drawing.Point(187, 39)
        Me.pbIn8.Name = "pbIn8"
        Me.pbIn8.Size = New System.Drawing.Size(20, 20)
        Me.pbIn8.TabIndex = 197
        Me.pbIn8.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label19.Location = New System.Drawing.Point(189, 17)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(18, 19)
        Me.Label19.TabIndex = 220
        Me.Label19.Text = "7"
        '
        'pbIn9
        '
        Me.pbIn9.Location = New System.Drawing.Point(6, 84)
        Me.pbIn9.Name = "pbIn9"
        Me.pbIn9.Size = New System.Drawing.Size(20, 20)
        Me.pbIn9.TabIndex = 202
        Me.pbIn9.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label20.Location = New System.Drawing.Point(163, 17)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(18, 19)
        Me.Label20.TabIndex = 219
        Me.Label20.Text = "6"
        '
        'pbIn10
        '
        Me.pbIn10.Location = New System.Drawing.Point(31, 84)
        Me.pbIn10.Name = "pbIn10"
        Me.pbIn10.Size = New System.Drawing.Size(20, 20)
        Me.pbIn10.TabIndex = 207
        Me.pbIn10.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label21.Location = New System.Drawing.Point(137, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(18, 19)
        Me.Label21.TabIndex = 218
        Me.Label21.Text = "5"
        '
        'pbIn11
        '
        Me.pbIn11.Location = New System.Drawing.Point(57, 84)
        Me.pbIn11.Name = "pbIn11"
        Me.pbIn11.Size = New System.Drawing.Size(20, 20)
        Me.pbIn11.TabIndex = 209
        Me.pbIn11.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label22.Location = New System.Drawing.Point(109, 17)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(18, 19)
        Me.Label22.TabIndex = 217
        Me.Label22.Text = "4"
        '
        'pbIn12
        '
        Me.pbIn12.Location = New System.Drawing.Point(83, 84)
        Me.pbIn12.Name = "pbIn12"
        Me.pbIn12.Size = New System.Drawing.Size(20, 20)
        Me.pbIn12.TabIndex = 201
        Me.pbIn12.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label23.Location = New System.Drawing.Point(85, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(18, 19)
        Me.Label23.TabIndex = 216
        Me.Label23.Text = "3"
        '
        'pbIn13
        '
        Me.pbIn13.Location = New System.Drawing.Point(109, 84)
        Me.pbIn13.Name = "pbIn13"
        Me.pbIn13.Size = New System.Drawing.Size(20, 20)
        Me.pbIn13.TabIndex = 200
        Me.pbIn13.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label24.Location = New System.Drawing.Point(59, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(18, 19)
        Me.Label24.TabIndex = 215
        Me.Label24.Text = "2"
        '
        'pbIn14
        '
        Me.pbIn14.Location = New System.Drawing.Point(135, 84)
        Me.pbIn14.Name = "pbIn14"
        Me.pbIn14.Size = New System.Drawing.Size(20, 20)
        Me.pbIn14.TabIndex = 198
        Me.pbIn14.TabStop = False
        '
        'pbIn16
        '
        Me.pbIn16.Location = New System.Drawing.Point(187, 84)
        Me.pbIn16.Name = "pbIn16"
        Me.pbIn16.Size = New System.Drawing.Size(20, 20)
        Me.pbIn16.TabIndex = 199
        Me.pbIn16.TabStop = False
        '
        'pbIn15
        '
        Me.pbIn15.Location = New System.Drawing.Point(161, 84)
        Me.pbIn15.Name = "pbIn15"
        Me.pbIn15.Size = New System.Drawing.Size(20, 20)
        Me.pbIn15.TabIndex = 208
        Me.pbIn15.TabStop = False
        '
        'gbxOutput
        '
        Me.gbxOutput.Controls.Add(Me.Label3)
        Me.gbxOutput.Controls.Add(Me.pbOut7)
        Me.gbxOutput.Controls.Add(Me.pbOut3)
        Me.gbxOutput.Controls.Add(Me.pbOut6)
        Me.gbxOutput.Controls.Add(Me.pbOut16)
        Me.gbxOutput.Controls.Add(Me.pbOut4)
        Me.gbxOutput.Controls.Add(Me.pbOut13)
        Me.gbxOutput.Controls.Add(Me.pbOut11)
        Me.gbxOutput.Controls.Add(Me.pbOut15)
        Me.gbxOutput.Controls.Add(Me.pbOut5)
        Me.gbxOutput.Controls.Add(Me.pbOut9)
        Me.gbxOutput.Controls.Add(Me.pbOut14)
        Me.gbxOutput.Controls.Add(Me.pbOut1)
        Me.gbxOutput.Controls.Add(Me.pbOut2)
        Me.gbxOutput.Controls.Add(Me.Label4)
        Me.gbxOutput.Controls.Add(Me.Label5)
        Me.gbxOutput.Controls.Add(Me.Label6)
        Me.gbxOutput.Controls.Add(Me.Label7)
        Me.gbxOutput.Controls.Add(Me.Label8)
        Me.gbxOutput.Controls.Add(Me.Label9)
        Me.gbxOutput.Controls.Add(Me.Label10)
        Me.gbxOutput.Controls.Add(Me.Label11)
        Me.gbxOutput.Controls.Add(Me.Label12)
        Me.gbxOutput.Controls.Add(Me.Label13)
        Me.gbxOutput.Controls.Add(Me.Label14)
        Me.gbxOutput.Controls.Add(Me.Label15)
        Me.gbxOutput.Controls.Add(Me.Label16)
        Me.gbxOutput.Controls.Add(Me.Label17)
        Me.gbxOutput.Controls.Add(Me.Label18)
        Me.gbxOutput.Controls.Add(Me.pbOut8)
        Me.gbxOutput.Controls.Add(Me.pbOut12)
        Me.gbxOutput.Controls.Add(Me.pbOut10)
        Me.gbxOutput.Location = New System.Drawing.Point(7, 6)
        Me.gbxOutput.Name = "gbxOutput"
        Me.gbxOutput.Size = New System.Drawing.Size(217, 117)
        Me.gbxOutput.TabIndex = 229
        Me.gbxOutput.TabStop = False
        Me.gbxOutput.Text = "Digital Output"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 19)
        Me.Label3.TabIndex = 179
        Me.Label3.Text = "0"
        '
        'pbOut7
        '
        Me.pbOut7.Location = New System.Drawing.Point(163, 39)
        Me.pbOut7.Name = "pbOut7"
        Me.pbOut7.Size = New System.Drawing.Size(20, 20)
        Me.pbOut7.TabIndex = 167
        Me.pbOut7.TabStop = False
        '
        'pbOut3
        '
        Me.pbOut3.Location = New System.Drawing.Point(60, 39)
        Me.pbOut3.Name = "pbOut3"
        Me.pbOut3.Size = New System.Drawing.Size(20, 20)
        Me.pbOut3.TabIndex = 163
        Me.pbOut3.TabStop = False
        '
        'pbOut6
        '
        Me.pbOut6.Location = New System.Drawing.Point(138, 39)
        Me.pbOut6.Name = "pbOut6"
        Me.pbOut6.Size = New System.Drawing.Size(20, 20)
        Me.pbOut6.TabIndex = 166
        Me.pbOut6.TabStop = False
        '
        'pbOut16
        '
        Me.pbOut16.Location = New System.Drawing.Point(190, 84)
        Me.pbOut16.Name = "pbOut16"
        Me.pbOut16.Size = New System.Drawing.Size(20, 20)
        Me.pbOut16.TabIndex = 169
        Me.pbOut16.TabStop = False
        '
        'pbOut4
        '
        Me.pbOut4.Location = New System.Drawing.Point(86, 39)
        Me.pbOut4.Name = "pbOut4"
        Me.pbOut4.Size = New System.Drawing.Size(20, 20)
        Me.pbOut4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOut4.TabIndex = 164
        Me.pbOut4.TabStop = False
        '
        'pbOut13
        '
        Me.pbOut13.Location = New System.Drawing.Point(112, 84)
        Me.pbOut13.Name = "pbOut13"
        Me.pbOut13.Size = New System.Drawing.Size(20, 20)
        Me.pbOut13.TabIndex = 172
        Me.pbOut13.TabStop = False
        '
        'pbOut11
        '
        Me.pbOut11.Location = New System.Drawing.Point(60, 84)
        Me.pbOut11.Name = "pbOut11"
        Me.pbOut11.Size = New System.Drawing.Size(20, 20)
        Me.pbOut11.TabIndex = 174
        Me.pbOut11.TabStop = False
        '
        'pbOut15
        '
        Me.pbOut15.Location = New System.Drawing.Point(164, 84)
        Me.pbOut15.Name = "pbOut15"
        Me.pbOut15.Size = New System.Drawing.Size(20, 20)
        Me.pbOut15.TabIndex = 170
        Me.pbOut15.TabStop = False
        '
        'pbOut5
        '
        Me.pbOut5.Location = New System.Drawing.Point(112, 39)
        Me.pbOut5.Name = "pbOut5"
        Me.pbOut5.Size = New System.Drawing.Size(20, 20)
        Me.pbOut5.TabIndex = 165
        Me.pbOut5.TabStop = False
        '
        'pbOut9
        '
        Me.pbOut9.Location = New System.Drawing.Point(6, 84)
        Me.pbOut9.Name = "pbOut9"
        Me.pbOut9.Size = New System.Drawing.Size(20, 20)
        Me.pbOut9.TabIndex = 176
        Me.pbOut9.TabStop = False
        '
        'pbOut14
        '
        Me.pbOut14.Location = New System.Drawing.Point(138, 84)
        Me.pbOut14.Name = "pbOut14"
        Me.pbOut14.Size = New System.Drawing.Size(20, 20)
        Me.pbOut14.TabIndex = 171
        Me.pbOut14.TabStop = False
        '
        'pbOut1
        '
        Me.pbOut1.Location = New System.Drawing.Point(6, 39)
        Me.pbOut1.Name = "pbOut1"
        Me.pbOut1.Size = New System.Drawing.Size(20, 20)
        Me.pbOut1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOut1.TabIndex = 161
        Me.pbOut1.TabStop = False
        '
        'pbOut2
        '
        Me.pbOut2.Location = New System.Drawing.Point(32, 39)
        Me.pbOut2.Name = "pbOut2"
        Me.pbOut2.Size = New System.Drawing.Size(20, 20)
        Me.pbOut2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOut2.TabIndex = 162
        Me.pbOut2.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.Location = New System.Drawing.Point(34, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 19)
        Me.Label4.TabIndex = 180
        Me.Label4.Text = "1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.Location = New System.Drawing.Point(62, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 19)
        Me.Label5.TabIndex = 181
        Me.Label5.Text = "2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label6.Location = New System.Drawing.Point(88, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 19)
        Me.Label6.TabIndex = 182
        Me.Label6.Text = "3"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label7.Location = New System.Drawing.Point(114, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 19)
        Me.Label7.TabIndex = 183
        Me.Label7.Text = "4"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.Location = New System.Drawing.Point(140, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 19)
        Me.Label8.TabIndex = 184
        Me.Label8.Text = "5"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label9.Location = New System.Drawing.Point(166, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(18, 19)
        Me.Label9.TabIndex = 185
        Me.Label9.Text = "6"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label10.Location = New System.Drawing.Point(191, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(18, 19)
        Me.Label10.TabIndex = 186
        Me.Label10.Text = "7"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(18, 19)
        Me.Label11.TabIndex = 187
        Me.Label11.Text = "8"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label12.Location = New System.Drawing.Point(34, 62)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(18, 19)
        Me.Label12.TabIndex = 188
        Me.Label12.Text = "9"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label13.Location = New System.Drawing.Point(58, 62)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(22, 19)
        Me.Label13.TabIndex = 189
        Me.Label13.Text = "A"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label14.Location = New System.Drawing.Point(85, 62)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 19)
        Me.Label14.TabIndex = 190
        Me.Label14.Text = "B"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label15.Location = New System.Drawing.Point(111, 62)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 19)
        Me.Label15.TabIndex = 191
        Me.Label15.Text = "C"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label16.Location = New System.Drawing.Point(136, 62)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(22, 19)
        Me.Label16.TabIndex = 192
        Me.Label16.Text = "D"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label17.Location = New System.Drawing.Point(164, 62)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 19)
        Me.Label17.TabIndex = 193
        Me.Label17.Text = "E"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("PMingLiU", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label18.Location = New System.Drawing.Point(190, 62)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(19, 19)
        Me.Label18.TabIndex = 194
        Me.Label18.Text = "F"
        '
        'pbOut8
        '
        Me.pbOut8.Location = New System.Drawing.Point(189, 39)
        Me.pbOut8.Name = "pbOut8"
        Me.pbOut8.Size = New System.Drawing.Size(20, 20)
        Me.pbOut8.TabIndex = 168
        Me.pbOut8.TabStop = False
        '
        'pbOut12
        '
        Me.pbOut12.Location = New System.Drawing.Point(86, 84)
        Me.pbOut12.Name = "pbOut12"
        Me.pbOut12.Size = New System.Drawing.Size(20, 20)
        Me.pbOut12.TabIndex = 173
        Me.pbOut12.TabStop = False
        '
        'pbOut10
        '
        Me.pbOut10.Location = New System.Drawing.Point(32, 84)
        Me.pbOut10.Name = "pbOut10"
        Me.pbOut10.Size = New System.Drawing.Size(20, 20)
        Me.pbOut10.TabIndex = 175
        Me.pbOut10.TabStop = False
        '
        'nudActive
        '
        Me.nudActive.Location = New System.Drawing.Point(331, -40)
        Me.nudActive.Name = "nudActive"
        Me.nudActive.Size = New System.Drawing.Size(65, 22)
        Me.nudActive.TabIndex = 160
        '
        'tbxTotal
        '
        Me.tbxTotal.Location = New System.Drawing.Point(166, -41)
        Me.tbxTotal.Name = "tbxTotal"
        Me.tbxTotal.Size = New System.Drawing.Size(65, 22)
        Me.tbxTotal.TabIndex = 159
        '
        'lblActive
        '
        Me.lblActive.AutoSize = True
        Me.lblActive.Location = New System.Drawing.Point(254, -38)
        Me.lblActive.Name = "lblActive"
        Me.lblActive.Size = New System.Drawing.Size(71, 12)
        Me.lblActive.TabIndex = 158
        Me.lblActive.Text = "Active Boards"
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Location = New System.Drawing.Point(95, -38)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(65, 12)
        Me.lblTotal.TabIndex = 157
        Me.lblTotal.Text = "Total Boards"
        '
        'tpgDA
        '
        Me.tpgDA.Controls.Add(Me.gbxDa1)
        Me.tpgDA.Controls.Add(Me.gbxDa0)
        Me.tpgDA.Location = New System.Drawing.Point(4, 21)
        Me.tpgDA.Name = "tpgDA"
        Me.tpgDA.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgDA.Size = New System.Drawing.Size(420, 474)
        Me.tpgDA.TabIndex = 1
        Me.tpgDA.Text = "D/A"
        Me.tpgDA.UseVisualStyleBackColor = True
        '
        'gbxDa1
        '
        Me.gbxDa1.Controls.Add(Me.Label41)
        Me.gbxDa1.Controls.Add(Me.Label42)
        Me.gbxDa1.Controls.Add(Me.Label38)
        Me.gbxDa1.Controls.Add(Me.tbrDa1)
        Me.gbxDa1.Controls.Add(Me.Label36)
        Me.gbxDa1.Controls.Add(Me.tbxDa1)
        Me.gbxDa1.Location = New System.Drawing.Point(7, 111)
        Me.gbxDa1.Name = "gbxDa1"
        Me.gbxDa1.Size = New System.Drawing.Size(396, 88)
        Me.gbxDa1.TabIndex = 5
        Me.gbxDa1.TabStop = False
        Me.gbxDa1.Text = "Channel 1"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(326, 66)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(17, 12)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = "10"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(159, 66)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(21, 12)
        Me.Label42.TabIndex = 7
        Me.Label42.Text = "-10"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(131, 38)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(21, 12)
        Me.Label38.TabIndex = 5
        Me.Label38.Text = "(V)"
        '
        'tbrDa1
        '
        Me.tbrDa1.Location = New System.Drawing.Point(158, 35)
        Me.tbrDa1.Name = "tbrDa1"
        Me.tbrDa1.Size = New System.Drawing.Size(185, 42)
        Me.tbrDa1.TabIndex = 4
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("PMingLiU", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label36.Location = New System.Drawing.Point(18, 35)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(30, 16)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "DA"
        Me.ToolTip1.SetToolTip(Me.Label36, "Con3.pin18 with Con3.pin36")
        '
        'tbxDa1
        '
        Me.tbxDa1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tbxDa1.Location = New System.Drawing.Point(65, 35)
        Me.tbxDa1.Name = "tbxDa1"
        Me.tbxDa1.Size = New System.Drawing.Size(60, 22)
        Me.tbxDa1.TabIndex = 3
        Me.tbxDa1.Text = "0"
        Me.tbxDa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbxDa0
        '
        Me.gbxDa0.Controls.Add(Me.Label40)
        Me.gbxDa0.Controls.Add(Me.Label39)
        Me.gbxDa0.Controls.Add(Me.Label37)
        Me.gbxDa0.Controls.Add(Me.tbrDa0)
        Me.gbxDa0.Controls.Add(Me.tbxDa0)
        Me.gbxDa0.Controls.Add(Me.Label35)
        Me.gbxDa0.Location = New System.Drawing.Point(7, 17)
        Me.gbxDa0.Name = "gbxDa0"
        Me.gbxDa0.Size = New System.Drawing.Size(396, 88)
        Me.gbxDa0.TabIndex = 4
        Me.gbxDa0.TabStop = False
        Me.gbxDa0.Text = "Channel 0"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(326, 69)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(17, 12)
        Me.Label40.TabIndex = 6
        Me.Label40.Text = "10"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(159, 69)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(21, 12)
        Me.Label39.TabIndex = 5
        Me.Label39.Text = "-10"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(131, 39)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(21, 12)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "(V)"
        '
        'tbrDa0
        '
        Me.tbrDa0.Location = New System.Drawing.Point(158, 35)
        Me.tbrDa0.Name = "tbrDa0"
        Me.tbrDa0.Size = New System.Drawing.Size(185, 42)
        Me.tbrDa0.TabIndex = 3
        '
        'tbxDa0
        '
        Me.tbxDa0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tbxDa0.Location = New System.Drawing.Point(65, 35)
        Me.tbxDa0.Name = "tbxDa0"
        Me.tbxDa0.Size = New System.Drawing.Size(60, 22)
        Me.tbxDa0.TabIndex = 2
        Me.tbxDa0.Text = "0"
        Me.tbxDa0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("PMingLiU", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label35.Location = New System.Drawing.Point(18, 35)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(30, 16)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "DA"
        Me.ToolTip1.SetToolTip(Me.Label35, "Con3.pin18 with Con3.pin17")
        '
        'tpgAD
        '
        Me.tpgAD.Controls.Add(Me.GroupBox2)
        Me.tpgAD.Controls.Add(Me.lblYDown)
        Me.tpgAD.Controls.Add(Me.lblYup)
        Me.tpgAD.Controls.Add(Me.pbGB)
        Me.tpgAD.Location = New System.Drawing.Point(4, 21)
        Me.tpgAD.Name = "tpgAD"
        Me.tpgAD.Size = New System.Drawing.Size(420, 474)
        Me.tpgAD.TabIndex = 2
        Me.tpgAD.Text = "A/D Polling"
        Me.tpgAD.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cbxSelCh2)
        Me.GroupBox2.Controls.Add(Me.cbxSelCh1)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.tbxADC0)
        Me.GroupBox2.Controls.Add(Me.tbxADC1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 135)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(397, 77)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "A/D Chanel Value"
        '
        'cbxSelCh2
        '
        Me.cbxSelCh2.FormattingEnabled = True
        Me.cbxSelCh2.Location = New System.Drawing.Point(86, 44)
        Me.cbxSelCh2.Name = "cbxSelCh2"
        Me.cbxSelCh2.Size = New System.Drawing.Size(38, 20)
        Me.cbxSelCh2.TabIndex = 10
        '
        'cbxSelCh1
        '
        Me.cbxSelCh1.FormattingEnabled = True
        Me.cbxSelCh1.Location = New System.Drawing.Point(86, 18)
        Me.cbxSelCh1.Name = "cbxSelCh1"
        Me.cbxSelCh1.Size = New System.Drawing.Size(38, 20)
        Me.cbxSelCh1.TabIndex = 9
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Blue
        Me.Label46.Location = New System.Drawing.Point(217, 49)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(65, 12)
        Me.Label46.TabIndex = 8
        Me.Label46.Text = "__________"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(217, 21)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(65, 12)
        Me.Label45.TabIndex = 7
        Me.Label45.Text = "__________"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(22, 21)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(66, 12)
        Me.Label43.TabIndex = 4
        Me.Label43.Text = "AD Channel "
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(22, 49)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(63, 12)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = "AD Channel"
        '
        'tbxADC0
        '
        Me.tbxADC0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tbxADC0.Location = New System.Drawing.Point(149, 18)
        Me.tbxADC0.Name = "tbxADC0"
        Me.tbxADC0.Size = New System.Drawing.Size(62, 22)
        Me.tbxADC0.TabIndex = 1
        '
        'tbxADC1
        '
        Me.tbxADC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tbxADC1.Location = New System.Drawing.Point(149, 46)
        Me.tbxADC1.Name = "tbxADC1"
        Me.tbxADC1.Size = New System.Drawing.Size(62, 22)
        Me.tbxADC1.TabIndex = 5
        '
        'lblYDown
        '
        Me.lblYDown.AutoSize = True
        Me.lblYDown.Location = New System.Drawing.Point(-1, 106)
        Me.lblYDown.Name = "lblYDown"
        Me.lblYDown.Size = New System.Drawing.Size(21, 12)
        Me.lblYDown.TabIndex = 3
        Me.lblYDown.Text = "-10"
        '
        'lblYup
        '
        Me.lblYup.AutoSize = True
        Me.lblYup.Location = New System.Drawing.Point(3, 18)
        Me.lblYup.Name = "lblYup"
        Me.lblYup.Size = New System.Drawing.Size(17, 12)
        Me.lblYup.TabIndex = 2
        Me.lblYup.Text = "10"
        '
        'pbGB
        '
        Me.pbGB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pbGB.Location = New System.Drawing.Point(12, 18)
        Me.pbGB.Name = "pbGB"
        Me.pbGB.Size = New System.Drawing.Size(400, 100)
        Me.pbGB.TabIndex = 0
        Me.pbGB.TabStop = False
        '
        'tpgConDio
        '
        Me.tpgConDio.AutoScroll = True
        Me.tpgConDio.Controls.Add(Me.pbPinDio)
        Me.tpgConDio.Location = New System.Drawing.Point(4, 21)
        Me.tpgConDio.Name = "tpgConDio"
        Me.tpgConDio.Size = New System.Drawing.Size(420, 474)
        Me.tpgConDio.TabIndex = 3
        Me.tpgConDio.Text = "Pin Assignment(DIO)"
        Me.tpgConDio.UseVisualStyleBackColor = True
        '
        'pbPinDio
        '
        Me.pbPinDio.Location = New System.Drawing.Point(3, 3)
        Me.pbPinDio.Name = "pbPinDio"
        Me.pbPinDio.Size = New System.Drawing.Size(100, 50)
        Me.pbPinDio.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbPinDio.TabIndex = 0
        Me.pbPinDio.TabStop = False
        '
        'tpgConAD
        '
        Me.tpgConAD.Controls.Add(Me.pbPinAD)
        Me.tpgConAD.Location = New System.Drawing.Point(4, 21)
        Me.tpgConAD.Name = "tpgConAD"
        Me.tpgConAD.Size = New System.Drawing.Size(420, 474)
        Me.tpgConAD.TabIndex = 4
        Me.tpgConAD.Text = "Pin Assignment(AD/DA)"
        Me.tpgConAD.UseVisualStyleBackColor = True
        '
        'pbPinAD
        '
        Me.pbPinAD.ImageLocation = ""
        Me.pbPinAD.Location = New System.Drawing.Point(0, 0)
        Me.pbPinAD.Name = "pbPinAD"
        Me.pbPinAD.Size = New System.Drawing.Size(100, 50)
        Me.pbPinAD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbPinAD.TabIndex = 1
        Me.pbPinAD.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.tstTotal, Me.ToolStripSeparator1, Me.ToolStripLabel2, Me.tscActive, Me.ToolStripSeparator2, Me.tsbActive, Me.tsbExit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(429, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(61, 22)
        Me.ToolStripLabel1.Text = "Total Board"
        '
        'tstTotal
        '
        Me.tstTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tstTotal.Enabled = False
        Me.tstTotal.Name = "tstTotal"
        Me.tstTotal.Size = New System.Drawing.Size(25, 25)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(67, 22)
        Me.ToolStripLabel2.Text = "Active Board"
        '
        'tscActive
        '
        Me.tscActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tscActive.Name = "tscActive"
        Me.tscActive.Size = New System.Drawing.Size(75, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbActive
        '
        Me.tsbActive.Font = New System.Drawing.Font("PMingLiU", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.tsbActive.Image = My.Resources.Go20
        Me.tsbActive.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbActive.Name = "tsbActive"
        Me.tsbActive.Size = New System.Drawing.Size(69, 22)
        Me.tsbActive.Text = "Active"
        '
        'tsbExit
        '
        Me.tsbExit.Font = New System.Drawing.Font("PMingLiU", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.tsbExit.Image = CType(resources.GetObject("tsbExit.Image"), System.Drawing.Image)
        Me.tsbExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbExit.Name = "tsbExit"
        Me.tsbExit.Size = New System.Drawing.Size(53, 22)
        Me.tsbExit.Text = "Exit"
        '
        'Timer1
        '
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(429, 554)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.Text = "Diag"
        Me.TabControl1.ResumeLayout(False)
        Me.tpgDIO.ResumeLayout(False)
        Me.tpgDIO.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbxInput.ResumeLayout(False)
        Me.gbxInput.PerformLayout()
        CType(Me.pbIn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxOutput.ResumeLayout(False)
        Me.gbxOutput.PerformLayout()
        CType(Me.pbOut7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActive, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpgDA.ResumeLayout(False)
        Me.gbxDa1.ResumeLayout(False)
        Me.gbxDa1.PerformLayout()
        CType(Me.tbrDa1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxDa0.ResumeLayout(False)
        Me.gbxDa0.PerformLayout()
        CType(Me.tbrDa0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpgAD.ResumeLayout(False)
        Me.tpgAD.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.pbGB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpgConDio.ResumeLayout(False)
        Me.tpgConDio.PerformLayout()
        CType(Me.pbPinDio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpgConAD.ResumeLayout(False)
        Me.tpgConAD.PerformLayout()
        CType(Me.pbPinAD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpgDA As System.Windows.Forms.TabPage
    Friend WithEvents tpgAD As System.Windows.Forms.TabPage
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tpgConDio As System.Windows.Forms.TabPage
    Friend WithEvents tpgDIO As System.Windows.Forms.TabPage
    Friend WithEvents pbPinDio As System.Windows.Forms.PictureBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents pbIn1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pbOut2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut16 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut7 As System.Windows.Forms.PictureBox
    Friend WithEvents nudActive As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbxTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblActive As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents gbxOutput As System.Windows.Forms.GroupBox
    Friend WithEvents gbxInput As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstTotal As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tscActive As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbActive As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblOutput As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbxDa1 As System.Windows.Forms.TextBox
    Friend WithEvents tbxDa0 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents gbxDa1 As System.Windows.Forms.GroupBox
    Friend WithEvents gbxDa0 As System.Windows.Forms.GroupBox
    Friend WithEvents tbrDa1 As System.Windows.Forms.TrackBar
    Friend WithEvents tbrDa0 As System.Windows.Forms.TrackBar
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents pbGB As System.Windows.Forms.PictureBox
    Friend WithEvents lblYDown As System.Windows.Forms.Label
    Friend WithEvents lblYup As System.Windows.Forms.Label
    Friend WithEvents tbxADC0 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents tbxADC1 As System.Windows.Forms.TextBox
    Friend WithEvents tpgConAD As System.Windows.Forms.TabPage
    Friend WithEvents pbPinAD As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblInput As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents cbxSelCh1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbxSelCh2 As System.Windows.Forms.ComboBox

End Class
End Namespace
