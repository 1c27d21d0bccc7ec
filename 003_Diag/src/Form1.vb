' A diagnostic form for a board driven through the P1602_ calls: on load it builds two sets of 16
' picture-box indicators, starts the driver and fills the board and channel pickers. The
' Active/STOP button toggles Timer1 and whether the output indicators can be clicked. Each output
' click flips one flag in mpbof, rebuilds a 16-bit mask and sends it with P1602_Do. Each timer
' tick reads the digital inputs, writes both DA channels, samples the two selected analog channels
' and plots them. Both close paths stop Timer1 before P1602_DriverClose so no tick reaches the
' driver after it closes.
Namespace Diag
Public Class Form1
    Private mpbo() As PictureBox        ' Picture Box 物件  (in form)
    ''' <summary>
    ''' Indexed 0 to 15, while the picture boxes are used at 1 to 16, so flag n-1 belongs to box n.
    ''' </summary>
    Private mpbof(15) As Boolean        ' On-line flag for each digital output
    Private mpbi() As PictureBox
    Private wInitialCode As Int16
    Private wTotalBoard As Int16
    Private DaVal0 As Int16 = 0
    Private DaVal1 As Int16 = 0
    '/* Global variables */
    Private wData As Int16 = 100
    ''' <summary>
    ''' With wData = 100 each buffer has 101 elements (0 to 100); wData is declared first so its
    ''' field initializer runs before these sizes are taken.
    ''' </summary>
    Private fBufferC0(wData) As Single     ' Returned voltage value
    Private fBufferC1(wData) As Single     ' Returned voltage value

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Timer1.Enabled = False
        P1602_DriverClose()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Int16
        pbPinDio.Image = My.Resources.P1202ConDio
        pbPinAD.Image = My.Resources.P1202ConAD

        mpbo = ControlArrayUtils.getControlArray(gbxOutput, "pbOut", "")
        mpbi = ControlArrayUtils.getControlArray(gbxInput, "pbIn", "")
        ' Boxes are addressed 1 to 16, the same numbers SignOutput reads from each output box's
        ' name.
        For i = 1 To 16
            mpbo(i).Image = My.Resources.gray
            mpbi(i).Image = My.Resources.gray
            mpbo(i).Enabled = False
            mpbof(i - 1) = False
            mpbo(i).SizeMode = PictureBoxSizeMode.StretchImage
            mpbi(i).SizeMode = PictureBoxSizeMode.StretchImage
            AddHandler mpbo(i).Click, AddressOf SignOutput
        Next

        wInitialCode = P1602_DriverInit(wTotalBoard)
        If wInitialCode <> 0 Then
            MsgBox("Board Not Found in this system !!!")
            tsbActive.Enabled = False
            tstTotal.Text = "0"
        End If
        tstTotal.Text = wTotalBoard
        For i = 0 To wTotalBoard - 1
            tscActive.Items.Add(Str(i))
        Next
        tbrDa0.Minimum = -10
        tbrDa1.Minimum = tbrDa0.Minimum
        tbrDa0.Maximum = 10
        tbrDa1.Maximum = tbrDa0.Maximum

        ' Guarded because setting SelectedIndex 0 on an empty list would throw.
        If wTotalBoard > 0 Then tscActive.SelectedIndex = 0
        For i = 0 To 31
            cbxSelCh1.Items.Add(i)
            cbxSelCh2.Items.Add(i)
        Next
        ' Channels 0 and 1 are the defaults for the two plotted traces.
        cbxSelCh1.SelectedIndex = 0
        cbxSelCh2.SelectedIndex = 1
    End Sub

    Private Sub SignOutput(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dwttmp As UInt16
        Dim iCount, iIndex As Int16

        ' Remove(0, 5) strips the five-letter "pbOut" prefix, so "pbOut3" gives index 3 and flag
        ' 2.
        iIndex = CShort(CType(sender, PictureBox).Name.Remove(0, 5))
        mpbof(iIndex - 1) = Not mpbof(iIndex - 1)
        If mpbof(iIndex - 1) Then
            mpbo(iIndex).Image = My.Resources.red
        Else
            mpbo(iIndex).Image = My.Resources.gray
        End If


        ' The mask is rebuilt from all 16 flags on each click; with flags 0 and 2 set it is 1 + 4
        ' = 5, shown as "5".
        dwttmp = 0
        For iCount = 0 To 15
            If mpbof(iCount) Then dwttmp = dwttmp Or (1 << iCount)
        Next

        lblOutput.Text = Hex(dwttmp)
        P1602_Do(dwttmp)
    End Sub

    Private Sub tsbActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbActive.Click
        Dim i As Integer
        Dim status As Integer

        ' While the button reads STOP, a failed check or activation does not exit, so STOP can
        ' still stop the timer.
        If Val(tscActive.Text) > Val(tstTotal.Text) Or Val(tscActive.Text) < 0 Then
            MsgBox("Invalid board number, Pls retry!!", , "Error!!")
            If tsbActive.Text = "Active" Then Exit Sub
        End If

        status = P1602_ActiveBoard(tscActive.SelectedIndex)
        If (status <> 0) Then
            MsgBox("Fail to active the board!!")
            If tsbActive.Text = "Active" Then Exit Sub
        End If
        ' The button caption is the only record of whether the timer is running.
        If tsbActive.Text = "Active" Then
            Timer1.Enabled = True
            tsbActive.Text = "STOP"
            For i = 1 To 16
                mpbo(i).Enabled = True
            Next
        Else
            Timer1.Enabled = False
            tsbActive.Text = "Active"
            For i = 1 To 16
                mpbo(i).Enabled = False
            Next
        End If
    End Sub

    Private Sub tsbExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbExit.Click
        Timer1.Enabled = False
        P1602_DriverClose()
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim iValue As Int16
        Dim SampleIndex As Integer, i As Int16
        Dim pnY2 As System.Drawing.Pen
        Dim pnY1 As System.Drawing.Pen
        Dim px1 As System.Drawing.PointF
        Dim px2 As System.Drawing.PointF
        Dim py1 As System.Drawing.PointF
        Dim py2 As System.Drawing.PointF
        Dim cy1 As System.Drawing.Graphics
        Dim fWidth As Single
        Dim ErrCount As Integer

        P1602_Di(iValue)
        lblInput.Text = Hex(iValue)
        ' Indicator i shows input bit i-1, so iValue = &H0005 lights indicators 1 and 3.
        For i = 1 To 16
            If ((iValue And (1 << i - 1)) <> 0) Then
                mpbi(i).Image = My.Resources.red
            Else
                mpbi(i).Image = My.Resources.gray
            End If
        Next i

        ' Maps -10..10 onto 0..4095; for example 5 gives 15 / 20 * 4095 = 3071.25, stored as 3071.
        ' Out-of-range text skips this, so the 2047 set in the TextChanged handler is written
        ' instead.
        If Val(tbxDa0.Text) <= 10 And Val(tbxDa0.Text) >= -10 Then
            DaVal0 = (Val(tbxDa0.Text) + 10) / 20 * 4095
        End If
        If Val(tbxDa1.Text) <= 10 And Val(tbxDa1.Text) >= -10 Then
            DaVal1 = (Val(tbxDa1.Text) + 10) / 20 * 4095
        End If
        P1602_Da(0, DaVal0)
        gbxDa0.Text = "Channel 0 DA(HEX)=" + Hex(DaVal0)
        P1602_Da(1, DaVal1)
        gbxDa1.Text = "Channel 1 DA(HEX)=" + Hex(DaVal1)

        '/********************************************
        '*   People can select the specific channel 
        '*   to get the specific data. 
        '*********************************************/

        ErrCount = P1602_SetChannelConfig(cbxSelCh1.SelectedIndex, 0)
        ErrCount = ErrCount + P1602_DelayUs(23)
        ' Errors from the three calls are summed, so any nonzero return stops the run before
        ' display and plotting.
        ErrCount = ErrCount + P1602_AdsPolling(fBufferC0(0), wData)
        ' The tick returns here before tbxADC0 and the plot are updated, and the caption is reset
        ' so the next click restarts the timer.
        If (ErrCount <> 0) Then
            Timer1.Enabled = False
            tsbActive.Text = "Active"
            ErrCount = MsgBox("The Return Error Code = " + Str(ErrCount), , "P1602 Return Error Code !")
            Exit Sub
        End If
        ' Only the first sample of the buffer is shown as text; the whole buffer is plotted below.
        tbxADC0.Text = Format(fBufferC0(0), "###,###.000")

        ErrCount = P1602_SetChannelConfig(cbxSelCh2.SelectedIndex, 0)
        ErrCount = ErrCount + P1602_DelayUs(23)
        ErrCount = ErrCount + P1602_AdsPolling(fBufferC1(0), wData)
        If (ErrCount <> 0) Then
            Timer1.Enabled = False
            tsbActive.Text = "Active"
            ErrCount = MsgBox("The Return Error Code = " + Str(ErrCount), , "P1602 Return Error Code !")
            Exit Sub
        End If
        tbxADC1.Text = Format(fBufferC1(0), "###,###.000")

        '/********************************************
        '*   The following is the basic way you want to 
        '*   acquire the data and plot the graph
        '*********************************************/

        pnY2 = New System.Drawing.Pen(System.Drawing.Color.Red)
        pnY1 = New System.Drawing.Pen(System.Drawing.Color.Blue)
        cy1 = pbGB.CreateGraphics()
        px1 = New System.Drawing.PointF()
        px2 = New System.Drawing.PointF()
        py1 = New System.Drawing.PointF()
        py2 = New System.Drawing.PointF()

        ' Clear the pictorial box
        cy1.Clear(pbGB.BackColor)

        px1.X = 0.0
        ' A reading of v is drawn at y = 100 - (v + 10) * 5, so -10 maps to 100, 0 to 50 and +10
        ' to 0.
        px1.Y = 100.0F - ((fBufferC0(0) + 10.0F) * 100.0F / 20.0F)

        py1.X = 0.0
        py1.Y = 100 - ((fBufferC1(0) + 10.0F) * 100.0F / 20.0F)


        ' Spreads the wData samples across the box width, e.g. a width of 400 gives 4 pixels per
        ' sample.
        fWidth = pbGB.Width / wData

        ' Starts at 1 because sample 0 is already the first segment's start point; each pass then
        ' moves the start point to the point just drawn.
        For SampleIndex = 1 To wData - 1
            px2.X = SampleIndex * fWidth
            px2.Y = 100.0F - ((fBufferC0(SampleIndex) + 10.0F) * 100.0F / 20.0F)
            cy1.DrawLine(pnY2, px1.X, px1.Y, px2.X, px2.Y)
            ' Draws the horizontal line at y = 50, the plot height of a 0 reading.
            cy1.DrawLine(Pens.DarkBlue, 0, 50, 400, 50)
            px1 = px2

            py2.X = SampleIndex * fWidth
            py2.Y = 100.0F - ((fBufferC1(SampleIndex) + 10.0F) * 100.0F / 20.0F)
            cy1.DrawLine(pnY1, py1.X, py1.Y, py2.X, py2.Y)
            py1 = py2
        Next SampleIndex
        ' The Graphics object and both pens are created anew on each tick, so they are released
        ' here on each tick as well.
        cy1.Dispose()
        pnY1.Dispose()
        pnY2.Dispose()
        Application.DoEvents()
    End Sub

    Private Sub tbrDa0_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbrDa0.Scroll
        tbxDa0.Text = tbrDa0.Value

    End Sub

    Private Sub tbrDa1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbrDa1.Scroll
        tbxDa1.Text = tbrDa1.Value

    End Sub

    Private Sub tbxDa0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxDa0.TextChanged
        ' The in-range case does nothing here; the next timer tick converts the text to DaVal0.
        If Math.Round(Val(tbxDa0.Text)) <= 10 And Math.Round(Val(tbxDa0.Text)) >= -10 Then
        Else
            ' 2047 with the track bar at 0 puts out-of-range text at about the centre of the
            ' 0..4095 code range.
            DaVal0 = 2047
            tbrDa0.Value = 0
        End If
    End Sub

    Private Sub tbxDa1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxDa1.TextChanged
        If Math.Round(Val(tbxDa1.Text)) <= 10 And Math.Round(Val(tbxDa1.Text)) >= -10 Then
        Else
            ' Same handling as channel 0: DaVal1 is set to 2047 and the track bar goes back to 0.
            DaVal1 = 2047
            tbrDa1.Value = 0
        End If

    End Sub
End Class
End Namespace
