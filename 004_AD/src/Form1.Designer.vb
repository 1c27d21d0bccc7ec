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
        Me.components = New System.ComponentModel.Container
        Me.lbxAD = New System.Windows.Forms.ListBox
        Me.btnActive = New System.Windows.Forms.Button
        Me.tbxTotal = New System.Windows.Forms.TextBox
        Me.nudActive = New System.Windows.Forms.NumericUpDown
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rbnPac = New System.Windows.Forms.RadioButton
        Me.rbnPoll = New System.Windows.Forms.RadioButton
        Me.btnExit = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbxADChannel = New System.Windows.Forms.ListBox
        CType(Me.nudActive, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbxAD
        '
        Me.lbxAD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbxAD.FormattingEnabled = True
        Me.lbxAD.ItemHeight = 12
        Me.lbxAD.Location = New System.Drawing.Point(3, 68)
        Me.lbxAD.Name = "lbxAD"
        Me.lbxAD.Size = New System.Drawing.Size(107, 388)
        Me.lbxAD.TabIndex = 0
        '
        'btnActive
        '
        Me.btnActive.Location = New System.Drawing.Point(5, 462)
        Me.btnActive.Name = "btnActive"
        Me.btnActive.Size = New System.Drawing.Size(129, 38)
        Me.btnActive.TabIndex = 1
        Me.btnActive.Text = "Active"
        Me.btnActive.UseVisualStyleBackColor = True
        '
        'tbxTotal
        '
        Me.tbxTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tbxTotal.Location = New System.Drawing.Point(80, 15)
        Me.tbxTotal.Name = "tbxTotal"
        Me.tbxTotal.Size = New System.Drawing.Size(51, 22)
        Me.tbxTotal.TabIndex = 2
        '
        'nudActive
        '
        Me.nudActive.BackColor = System.Drawing.Color.Teal
        Me.nudActive.Location = New System.Drawing.Point(80, 38)
        Me.nudActive.Name = "nudActive"
        Me.nudActive.Size = New System.Drawing.Size(51, 22)
        Me.nudActive.TabIndex = 3
        '
        'Timer1
        '
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.nudActive)
        Me.GroupBox1.Controls.Add(Me.tbxTotal)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(145, 62)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Board Information"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 12)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Active Board"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 12)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Total Board"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbnPac)
        Me.GroupBox2.Controls.Add(Me.rbnPoll)
        Me.GroupBox2.Location = New System.Drawing.Point(154, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(86, 62)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Test Mode"
        '
        'rbnPac
        '
        Me.rbnPac.AutoSize = True
        Me.rbnPac.Location = New System.Drawing.Point(14, 38)
        Me.rbnPac.Name = "rbnPac"
        Me.rbnPac.Size = New System.Drawing.Size(48, 16)
        Me.rbnPac.TabIndex = 1
        Me.rbnPac.TabStop = True
        Me.rbnPac.Text = "Pacer"
        Me.rbnPac.UseVisualStyleBackColor = True
        '
        'rbnPoll
        '
        Me.rbnPoll.AutoSize = True
        Me.rbnPoll.Location = New System.Drawing.Point(14, 16)
        Me.rbnPoll.Name = "rbnPoll"
        Me.rbnPoll.Size = New System.Drawing.Size(56, 16)
        Me.rbnPoll.TabIndex = 0
        Me.rbnPoll.TabStop = True
        Me.rbnPoll.Text = "Polling"
        Me.rbnPoll.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(142, 462)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(98, 38)
        Me.btnExit.TabIndex = 6
        Me.btnExit.Text = "EXIT"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.AD.My.Resources.Resources.P1202ConAD
        Me.PictureBox1.Location = New System.Drawing.Point(246, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(330, 470)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(331, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 12)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "PCI-1602 Con3 Pin Assignment"
        '
        'lbxADChannel
        '
        Me.lbxADChannel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbxADChannel.FormattingEnabled = True
        Me.lbxADChannel.ItemHeight = 12
        Me.lbxADChannel.Location = New System.Drawing.Point(116, 68)
        Me.lbxADChannel.Name = "lbxADChannel"
        Me.lbxADChannel.Size = New System.Drawing.Size(124, 388)
        Me.lbxADChannel.TabIndex = 9
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 502)
        Me.Controls.Add(Me.lbxADChannel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnActive)
        Me.Controls.Add(Me.lbxAD)
        Me.Name = "Form1"
        Me.Text = "A/D"
        CType(Me.nudActive, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbxAD As System.Windows.Forms.ListBox
    Friend WithEvents btnActive As System.Windows.Forms.Button
    Friend WithEvents tbxTotal As System.Windows.Forms.TextBox
    Friend WithEvents nudActive As System.Windows.Forms.NumericUpDown
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnPac As System.Windows.Forms.RadioButton
    Friend WithEvents rbnPoll As System.Windows.Forms.RadioButton
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbxADChannel As System.Windows.Forms.ListBox

End Class
