''' <summary>
''' Captures analog data from a P1202 board and shows it as a plot and a table. Loading the form
''' asks the driver how many boards there are. Clicking Active turns on the chosen board and enables
''' channels 0, 1, 2 and 7. It then starts a continuous capture into Buffer0 and polls its status,
''' updating a progress bar, until the status rises above 1. It then stops the capture and calls
''' ShowWave, which draws the first 200 points of each channel and lists their values. ShowWave
''' keeps the previous point of each trace between drawing steps in the point fields.
''' </summary>
Public Class Form1
    Dim Buffer0(4000000) As Short
    Dim wInitialCode As Short
    Dim wTotalBoard As Short
    Dim wData As Short = 200
    Dim wTotalData As Short = 800
    Dim wCard0Buf(wTotalData - 1) As Short
    Dim wCard0Buf1(wTotalData - 1) As Short
    Dim wChannelStatus(31) As Short
    Dim wChannelConfig(31) As Short
    Dim i As Integer
    Dim P1 As New Pen(Color.Red)
    Dim point1 As New PointF
    Dim point2 As New PointF
    Dim point3 As New PointF
    Dim point4 As New PointF
    Dim point5 As New PointF
    Dim point6 As New PointF
    Dim point7 As New PointF
    Dim point8 As New PointF


    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-- board initial
        wInitialCode = P1202_DriverInit(wTotalBoard)
        If (wInitialCode <> 0) Then
            MsgBox("Board Not Found in this system !!!")
            btnActive.Enabled = False
            tbxTotal.Text = "0"
        End If
        '-- card information
        tbxTotal.Text = wTotalBoard
        ' Boards are numbered from 0, so the highest selectable number is the count minus one.
        nudActive.Maximum = wTotalBoard - 1
        nudActive.Minimum = 0

    End Sub


    Private Sub btnActive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnActive.Click
        Dim wDelay As Short, ErrorCode As Integer
        Dim Counter As Integer
        Dim wCount As Integer
        Dim wState As Short
        Dim CurrentSeconds, ShowSeconds As Short

        btnActive.Text = "Waiting.."
        btnExit.Enabled = False
        ' DoEvents lets the new caption and the disabled Exit button repaint before the blocking
        ' capture starts.
        Application.DoEvents()
        If Val(nudActive.Value) > Val(tbxTotal.Text) Or Val(nudActive.Value) < 0 Then
            '-- wrong enter active card number
            MsgBox("Invalid board number, Pls retry!!", , "Error!!")
        End If
        ErrorCode = P1202_ActiveBoard(nudActive.Value)
        If ErrorCode <> 0 Then
            MsgBox("Fail to active the board!!")
            btnActive.Text = "&Active"
            btnExit.Enabled = True
            Exit Sub
        End If
        wCount = 200000 '-- ADC count
        wDelay = 400
        ' All 32 entries are cleared first, so only the channels set to 1 below are enabled.
        For Counter = 0 To 31 '-- set configuration
            wChannelStatus(Counter) = 0
            wChannelConfig(Counter) = 0
        Next
        ' ShowWave reads the buffer in groups of four in this channel order: 0, 1, 2, 7.
        wChannelStatus(0) = 1
        wChannelStatus(1) = 1
        wChannelStatus(2) = 1
        wChannelStatus(7) = 1

        Dim freq As Single
        Dim ExpectedTime As Short

        ' For example, 8000000 / 400 = 20000 per second, and 200000 / 20000 = 10 seconds expected,
        ' which sets the scale of the progress bar.
        freq = 8000000 / wDelay
        ExpectedTime = wCount / freq
        '-- high speed continuous
        ErrorCode = P1202_FunB_Start(wDelay, wChannelStatus(0), wChannelConfig(0), Buffer0(0), wCount, wState)
        If ErrorCode <> 0 Then
            MsgBox("FunB() Error:" + Hex(ErrorCode), vbCritical, "")
            btnActive.Text = "&Active"
            btnExit.Enabled = True
            Exit Sub
        End If
        ' Counter now holds the starting tick in milliseconds.
        Counter = GetTickCount()


        Do While True
            ErrorCode = P1202_FunB_ReadStatus()
            ' Any status of 0 or 1 keeps polling; after the loop, a final status other than &H80
            ' is reported as an error.
            If (ErrorCode > 1) Then Exit Do
            ' wCount is reused here to hold the current tick, not the sample count.
            wCount = GetTickCount()
            ' Integer division gives whole elapsed seconds, so the bar is updated only when the
            ' second changes.
            CurrentSeconds = ((wCount - Counter) \ 1000)
            If (CurrentSeconds <> ShowSeconds) Then
                ' Elapsed whole seconds as a percent of the expected time, e.g. 5 / 10 * 100 = 50,
                ' held at 100 when the capture takes longer.
                ProgressBar1.Value = Math.Min(CSng(CurrentSeconds) / ExpectedTime * 100, 100)
            End If
            Sleep(10)
            ShowSeconds = CurrentSeconds
        Loop
        ProgressBar1.Value = 100
        Beep()
        If (ErrorCode <> &H80) Then
            MsgBox("FunB() Error:" + Hex(ErrorCode), vbCritical, "")
        End If

        ' The capture is stopped before ShowWave reads Buffer0.
        ErrorCode = P1202_FunB_Stop()
        ShowWave()

        btnActive.Text = "&Active"
        btnExit.Enabled = True
    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click
        P1202_Card0_Stop()
        P1202_DriverClose()
        Application.Exit()
        Me.Close()
    End Sub

    ' Closing the window by any route also releases the driver.
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        P1202_DriverClose()
    End Sub

    Private Sub ShowWave()
        Dim AI1(399) As Short
        Dim AI2(399) As Short
        Dim AI3(399) As Short
        Dim TMP1(399) As Short

        Dim j As Integer
        Dim graphic1 As Graphics

        '-- 0~15: AD, 16 : DA
        For j = 0 To wData - 1 '-- wData: the number of points
            '-- 1~4, AI: 1, 0011
            AI1(j) = Buffer0(0 + j * 4 + 4) And &HFFF
            ' Each group of four holds one value per enabled channel, and the offset of 4 skips
            ' the first group; And &HFFF keeps the low 12 bits.
            AI2(j) = Buffer0(1 + j * 4 + 4) And &HFFF
            AI3(j) = Buffer0(2 + j * 4 + 4) And &HFFF
            TMP1(j) = Buffer0(3 + j * 4 + 4) And &HFFF
        Next j

        ' Drawing made through CreateGraphics is not kept, so the next repaint of the picture box
        ' erases it.
        graphic1 = pbGB.CreateGraphics()
        graphic1.Clear(pbGB.BackColor)
        point1.X = 0
        ' Dividing by 40.96 maps 0 to 4095 onto 0 to about 100 pixels, and subtracting from 100
        ' makes larger values plot higher; for example, 2048 gives Y = 50, on the DarkBlue line.
        point1.Y = 100 - (AI1(0) / 40.96)
        point3.X = 0
        point3.Y = 100 - (AI2(0) / 40.96)
        point5.X = 0
        point5.Y = 100 - (AI3(0) / 40.96)
        point7.X = 0
        point7.Y = 100 - (TMP1(0) / 40.96)

        lbxData.Items.Add("      CH0      CH1      CH2      CH7")
        lbxData.Items.Add("0   " & AI1(0) & "     " & AI2(0) & "     " & AI3(0) & "     " & TMP1(0))
        For i = 1 To 199
            ' Point i sits at x = i * 2, so 200 points span 0 to 398 pixels, and each pass draws
            ' one segment from the previous point.
            point2.X = i * 2
            point2.Y = 100 - (AI1(i) / 40.96)
            point4.X = i * 2
            point4.Y = 100 - (AI2(i) / 40.96)
            point6.X = i * 2
            point6.Y = 100 - (AI3(i) / 40.96)
            point8.X = i * 2
            point8.Y = 100 - (TMP1(i) / 40.96)

            graphic1.DrawLine(P1, point1.X, point1.Y, point2.X, point2.Y)
            graphic1.DrawLine(Pens.Blue, point3.X, point3.Y, point4.X, point4.Y)
            graphic1.DrawLine(Pens.Black, point5.X, point5.Y, point6.X, point6.Y)
            graphic1.DrawLine(Pens.White, point7.X, point7.Y, point8.X, point8.Y)

            graphic1.DrawLine(Pens.DarkBlue, 0, 50, 400, 50)
            ' The current points become the starting points of the next segments.
            point1 = point2
            point3 = point4
            point5 = point6
            point7 = point8
            lbxData.Items.Add((i & "   " & AI1(i) & "     " & AI2(i) & "     " & AI3(i) & "     " & TMP1(i)))
        Next
        graphic1.Dispose()
        Application.DoEvents()

    End Sub

End Class
