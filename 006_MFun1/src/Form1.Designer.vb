<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pbGB = New System.Windows.Forms.PictureBox
        Me.lblYDown = New System.Windows.Forms.Label
        Me.lblYup = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.nudActive = New System.Windows.Forms.NumericUpDown
        Me.tbxTotal = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ggbxMSet = New System.Windows.Forms.GroupBox
        Me.tbxAdNum = New System.Windows.Forms.TextBox
        Me.tbxAdClk = New System.Windows.Forms.TextBox
        Me.tbxDaAmp = New System.Windows.Forms.TextBox
        Me.tbxDaWave = New System.Windows.Forms.TextBox
        Me.tbxDaFre = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnActive = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lbxData = New System.Windows.Forms.ListBox
        CType(Me.pbGB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nudActive, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ggbxMSet.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pbGB
        '
        Me.pbGB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pbGB.Location = New System.Drawing.Point(27, 12)
        Me.pbGB.Name = "pbGB"
        Me.pbGB.Size = New System.Drawing.Size(400, 100)
        Me.pbGB.TabIndex = 1
        Me.pbGB.TabStop = False
        '
        'lblYDown
        '
        Me.lblYDown.AutoSize = True
        Me.lblYDown.Location = New System.Drawing.Point(12, 100)
        Me.lblYDown.Name = "lblYDown"
        Me.lblYDown.Size = New System.Drawing.Size(15, 12)
        Me.lblYDown.TabIndex = 5
        Me.lblYDown.Text = "-5"
        '
        'lblYup
        '
        Me.lblYup.AutoSize = True
        Me.lblYup.Location = New System.Drawing.Point(12, 12)
        Me.lblYup.Name = "lblYup"
        Me.lblYup.Size = New System.Drawing.Size(11, 12)
        Me.lblYup.TabIndex = 4
        Me.lblYup.Text = "5"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.nudActive)
        Me.GroupBox1.Controls.Add(Me.tbxTotal)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 123)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(127, 64)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Board Information"
        '
        'nudActive
        '
        Me.nudActive.BackColor = System.Drawing.Color.Teal
        Me.nudActive.Location = New System.Drawing.Point(54, 38)
        Me.nudActive.Name = "nudActive"
        Me.nudActive.Size = New System.Drawing.Size(52, 22)
        Me.nudActive.TabIndex = 3
        '
        'tbxTotal
        '
        Me.tbxTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbxTotal.Enabled = False
        Me.tbxTotal.Location = New System.Drawing.Point(54, 15)
        Me.tbxTotal.Name = "tbxTotal"
        Me.tbxTotal.Size = New System.Drawing.Size(50, 22)
        Me.tbxTotal.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Active"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Total"
        '
        'ggbxMSet
        '
        Me.ggbxMSet.Controls.Add(Me.tbxAdNum)
        Me.ggbxMSet.Controls.Add(Me.tbxAdClk)
        Me.ggbxMSet.Controls.Add(Me.tbxDaAmp)
        Me.ggbxMSet.Controls.Add(Me.tbxDaWave)
        Me.ggbxMSet.Controls.Add(Me.tbxDaFre)
        Me.ggbxMSet.Controls.Add(Me.Label7)
        Me.ggbxMSet.Controls.Add(Me.Label6)
        Me.ggbxMSet.Controls.Add(Me.Label5)
        Me.ggbxMSet.Controls.Add(Me.Label4)
        Me.ggbxMSet.Controls.Add(Me.Label3)
        Me.ggbxMSet.Location = New System.Drawing.Point(145, 123)
        Me.ggbxMSet.Name = "ggbxMSet"
        Me.ggbxMSet.Size = New System.Drawing.Size(163, 142)
        Me.ggbxMSet.TabIndex = 7
        Me.ggbxMSet.TabStop = False
        Me.ggbxMSet.Text = "MFunction Setting"
        '
        'tbxAdNum
        '
        Me.tbxAdNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbxAdNum.Enabled = False
        Me.tbxAdNum.Location = New System.Drawing.Point(88, 114)
        Me.tbxAdNum.Name = "tbxAdNum"
        Me.tbxAdNum.Size = New System.Drawing.Size(66, 22)
        Me.tbxAdNum.TabIndex = 9
        Me.tbxAdNum.Text = "100"
        '
        'tbxAdClk
        '
        Me.tbxAdClk.BackColor = System.Drawing.Color.Teal
        Me.tbxAdClk.Location = New System.Drawing.Point(88, 91)
        Me.tbxAdClk.Name = "tbxAdClk"
        Me.tbxAdClk.Size = New System.Drawing.Size(66, 22)
        Me.tbxAdClk.TabIndex = 8
        Me.tbxAdClk.Text = "80"
        '
        'tbxDaAmp
        '
        Me.tbxDaAmp.BackColor = System.Drawing.Color.Teal
        Me.tbxDaAmp.Location = New System.Drawing.Point(88, 66)
        Me.tbxDaAmp.Name = "tbxDaAmp"
        Me.tbxDaAmp.Size = New System.Drawing.Size(66, 22)
        Me.tbxDaAmp.TabIndex = 7
        Me.tbxDaAmp.Text = "4.5"
        '
        'tbxDaWave
        '
        Me.tbxDaWave.BackColor = System.Drawing.Color.Teal
        Me.tbxDaWave.Location = New System.Drawing.Point(88, 42)
        Me.tbxDaWave.Name = "tbxDaWave"
        Me.tbxDaWave.Size = New System.Drawing.Size(66, 22)
        Me.tbxDaWave.TabIndex = 6
        Me.tbxDaWave.Text = "10"
        '
        'tbxDaFre
        '
        Me.tbxDaFre.BackColor = System.Drawing.Color.Teal
        Me.tbxDaFre.Location = New System.Drawing.Point(88, 18)
        Me.tbxDaFre.Name = "tbxDaFre"
        Me.tbxDaFre.Size = New System.Drawing.Size(66, 22)
        Me.tbxDaFre.TabIndex = 5
        Me.tbxDaFre.Text = "360"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 117)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 12)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "A/D Number"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 12)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "A/D Clock"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "D/A Amp"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "D/A Wave"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 12)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "D/A Frequency"
        '
        'btnActive
        '
        Me.btnActive.Location = New System.Drawing.Point(12, 192)
        Me.btnActive.Name = "btnActive"
        Me.btnActive.Size = New System.Drawing.Size(125, 37)
        Me.btnActive.TabIndex = 8
        Me.btnActive.Text = "Active"
        Me.btnActive.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(12, 234)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(126, 28)
        Me.btnExit.TabIndex = 9
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lbxData)
        Me.GroupBox2.Location = New System.Drawing.Point(314, 123)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(112, 142)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Data Log"
        '
        'lbxData
        '
        Me.lbxData.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbxData.FormattingEnabled = True
        Me.lbxData.ItemHeight = 12
        Me.lbxData.Items.AddRange(New Object() {"1.Please connect ", "Pin-0(CH0) with ", "Pin-17(GND-)", "", "2.Jmp1 use ", "SE(Default)."})
        Me.lbxData.Location = New System.Drawing.Point(3, 17)
        Me.lbxData.Name = "lbxData"
        Me.lbxData.Size = New System.Drawing.Size(103, 112)
        Me.lbxData.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 265)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnActive)
        Me.Controls.Add(Me.ggbxMSet)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblYDown)
        Me.Controls.Add(Me.lblYup)
        Me.Controls.Add(Me.pbGB)
        Me.Name = "Form1"
        Me.Text = "M_Function 1(Channel 0)"
        CType(Me.pbGB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nudActive, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ggbxMSet.ResumeLayout(False)
        Me.ggbxMSet.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbGB As System.Windows.Forms.PictureBox
    Friend WithEvents lblYDown As System.Windows.Forms.Label
    Friend WithEvents lblYup As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents nudActive As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbxTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ggbxMSet As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbxAdNum As System.Windows.Forms.TextBox
    Friend WithEvents tbxAdClk As System.Windows.Forms.TextBox
    Friend WithEvents tbxDaAmp As System.Windows.Forms.TextBox
    Friend WithEvents tbxDaWave As System.Windows.Forms.TextBox
    Friend WithEvents tbxDaFre As System.Windows.Forms.TextBox
    Friend WithEvents btnActive As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lbxData As System.Windows.Forms.ListBox

End Class
