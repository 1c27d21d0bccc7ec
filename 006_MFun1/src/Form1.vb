' Drives a data acquisition board through P1202_* driver calls. Load initializes the driver and
' sets the board selector's range from the board count. The Active button selects a board and then
' loops, calling P1202_M_FUN_1 with the typed D/A and A/D settings to fill fBuf, listing the
' samples and plotting them. The button caption serves as the loop's run flag, and
' Application.DoEvents lets a later click, Exit or closing the form change it. Both exit routes
' call P1202_DriverClose.
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Public Class Form1

#Region "Region: Variable Declare"
    Dim wInitialCode As Int16
    Dim wTotalBoard As Int16
    Dim wNum As Int16 = 100
    ''' <summary>
    ''' Bounds 0 to wNum give 101 elements; the plot and list use indexes 0 to wNum-1.
    ''' </summary>
    Dim fBuf(wNum) As Single
#End Region

    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActive.Click
        Dim ret As Integer
        ' CShort rounds to even, so the default amplitude "4.5" becomes 4; Val reads empty or
        ' non-numeric text as 0.
        Dim wDaFre As Int16 = CShort(Val(tbxDaFre.Text))
        Dim wDaWave As Int16 = CShort(Val(tbxDaWave.Text))
        Dim wDaAmp As Int16 = CShort(Val(tbxDaAmp.Text))
        Dim wAdClk As Int16 = CShort(Val(tbxAdClk.Text))

        '-------Select the Board-------

        If Val(nudActive.Value) > Val(tbxTotal.Text) Or Val(nudActive.Value) < 0 Then
            MsgBox("Invalid board number, Pls retry!!", MsgBoxStyle.OkOnly, "Error!!")
        End If

        ret = P1202_ActiveBoard(Convert.ToInt16(nudActive.Value))

        ' Any nonzero return counts as failure.
        If ret Then
            MsgBox("Fail to active the board!!")
            Exit Sub
        End If
        '----------------------------------

        If (btnActive.Text = "Active") Then
            btnActive.Text = "STOP"
        Else
            btnActive.Text = "Active"
            Exit Sub
        End If

        Do While btnActive.Text = "STOP"
            ' Settings are re-read on each pass, so edits apply to the next acquisition.
            wDaFre = CShort(Val(tbxDaFre.Text))
            wDaWave = CShort(Val(tbxDaWave.Text))
            wDaAmp = CShort(Val(tbxDaAmp.Text))
            wAdClk = CShort(Val(tbxAdClk.Text))
            lbxData.Items.Clear()
            tbxAdNum.Text = CStr(wNum)

            ret = P1202_M_FUN_1(wDaFre, wDaWave, wDaAmp, wAdClk, wNum, 0, fBuf(0), -10.0, 10.0)

            Dim GBGraphic As Graphics
            Dim i As Integer
            Dim GBPen As Pen = New Pen(Color.Red)
            GBGraphic = pbGB.CreateGraphics()
            Dim ptLast, ptCurrent As New PointF

            GBGraphic.Clear(pbGB.BackColor)

            ptLast.X = 0
            ' Value v maps to y = 100 - (v+5)*10: -5 gives 100, 0 gives 50 (the blue line) and +5
            ' gives 0.
            ptLast.Y = (100 - ((fBuf(0) + 5.0F) * 100.0F) / 10.0F)
            lbxData.Items.Add(Format(fBuf(0), "#0.000"))

            For i = 1 To (wNum - 1)
                ' Each sample is 4 pixels apart, so 100 samples span x 0 to 396, inside the
                ' 400-wide axis line.
                ptCurrent.X = i * 4
                ptCurrent.Y = (100 - ((fBuf(i) + 5.0F) * 100.0F) / 10.0F)
                GBGraphic.DrawLine(GBPen, ptLast.X, ptLast.Y, ptCurrent.X, ptCurrent.Y)
                GBGraphic.DrawLine(Pens.DarkBlue, 0, 50, 400, 50)
                lbxData.Items.Add(Format(fBuf(i), "#0.000"))
                ptLast = ptCurrent
            Next i
            GBGraphic.Dispose()
            GBPen.Dispose()

            Application.DoEvents()

        Loop


    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        P1202_DriverClose()

        btnActive.Text = "Active"

        Application.Exit()
        Me.Close()


    End Sub

    ' Closing the window by any route also releases the driver and ends a running loop.
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        P1202_DriverClose()
        btnActive.Text = "Active"
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '-------Drives Initial-----------
        wInitialCode = P1202_DriverInit(wTotalBoard)
        ' A nonzero code means no board was found.
        If (wInitialCode) Then
            MsgBox("Board Not Found in this system !!!")
            btnActive.Enabled = False
            tbxTotal.Text = "0"
        End If

        tbxTotal.Text = CStr(wTotalBoard)
        ' Board numbers are zero-based; for example, 2 boards give a range of 0 to 1.
        nudActive.Maximum = wTotalBoard - 1
        nudActive.Minimum = 0
        '------------------------------
    End Sub
End Class
