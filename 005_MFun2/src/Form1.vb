Public Class Form1

    Dim wInitialCode As Short
    Dim wTotalBoard As Short
    Dim wAd(500) As Short
    Dim wDa(320) As Short

    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActive.Click
        Dim W As Short
        Dim wRetVal As Short
        If Val(nudActive.Value) > Val(tbxTotal.Text) Or Val(nudActive.Value) < 0 Then
            MsgBox("Invalid board number, Pls retry!!", , "Error!!")
            Exit Sub
        End If
        '
        'To active a single board for working
        '
        wRetVal = P1602.P1602_ActiveBoard(Convert.ToInt16(nudActive.Value))
        If wRetVal <> 0 Then
            MsgBox("Fail to active the board!!")
            Exit Sub
        End If
        '
        'Prepare Digital Value
        '
        For W = 0 To 63
            ' Falls from 2048 to 1040 in steps of 16.
            wDa(W) = 2048 - (W * 16)
        Next W
        For W = 0 To 63
            ' Rises from 1024 (W=0) to 2032.
            wDa(W + 64) = 2048 - ((64 - W) * 16)
        Next W
        For W = 0 To 63
            wDa(W + 128) = 2048
        Next W
        For W = 0 To 63
            ' Holds at 1536 (2048 - 512).
            wDa(W + 192) = 2048 - (4 * 128)
        Next W
        '
        For W = 0 To 63
            wDa(W + 256) = 2048
        Next W
        For W = 0 To 499
            wAd(W) = 0
        Next W
        'to reset the data buffer for storing data
        If btnActive.Text = "Active" Then
            lbxData.Items.Clear()
            ' Each 200 ms tick runs one output and sampling pass and redraws.
            Timer1.Enabled = True
            btnActive.Text = "STOP"
        Else
            Timer1.Enabled = False
            btnActive.Text = "Active"
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Releases the driver before the form closes.
        P1602.P1602_DriverClose()
        Me.Close()
    End Sub

    ' Closing the window by any route also releases the driver.
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        P1602.P1602_DriverClose()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '
        'To initialize all board address
        '
        wInitialCode = P1602.P1602_DriverInit(wTotalBoard)
        If wInitialCode <> 0 Then
            MsgBox("Board Not Found in this system !!!")
            btnActive.Enabled = False
            tbxTotal.Text = "0"
        End If
        tbxTotal.Text = wTotalBoard
        nudActive.Maximum = wTotalBoard - 1
        nudActive.Minimum = 0
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Integer
        Dim wRetVal As Short
        ' wDa is filled in 0-319 and wAd cleared in 0-499, matching the 320 and 500 passed here;
        ' keep them in step if the arrays or counts change.
        wRetVal = P1602.P1602_M_FUN_2(320, 50, wDa(0), 80, 500, 0, wAd(0))
        '
        'Start to draw the wave form
        '
        Dim myPen As Pen = New Pen(Drawing.Color.Red)
        ' Drawing on CreateGraphics is not kept, so a repaint of pbGB erases it until the next
        ' tick.
        Dim formGraphics As Graphics = pbGB.CreateGraphics()
        Dim p1, p2 As PointF
        '
        'calculate the first point of the first line segment
        '
        p1.X = 0
        ' Maps a sample to the 100-pixel-high picture box: -32768 gives 100 (bottom), 0 gives 50
        ' (the blue line), 32767 gives about 0 (top).
        p1.Y = (32768 - wAd(0)) / 65536 * 100
        '
        'init the data log window
        '
        lbxData.Items.Clear()
        '
        'clear the previous screen content
        '
        formGraphics.Clear(pbGB.BackColor)
        For i = 1 To 499
            '
            'calculate second point of the line
            '
            p2.X = i
            p2.Y = (32768 - wAd(i)) / 65536 * 100
            '
            'to draw the line segment
            '
            formGraphics.DrawLine(myPen, p1.X, p1.Y, p2.X, p2.Y)
            '
            'to draw 0 degree line
            '
            formGraphics.DrawLine(Pens.DarkBlue, 0, 50, 500, 50)
            '
            'Update data log
            '
            lbxData.Items.Add(Format(i, "00#") & "->" & Hex(wAd(i)))
            'now replace the starting point by end point
            'for future line segment drawing
            p1 = p2
        Next
        formGraphics.Dispose()
        myPen.Dispose()
        'To let the form handle all events
        System.Windows.Forms.Application.DoEvents()
    End Sub

End Class
