''' <summary>
''' Reads analog inputs from a P1602 board and lists them. Load initializes the driver and shows the
''' board count. The button activates the chosen board and starts or stops Timer1. Each tick reads
''' all 32 channels once, then takes a DataNum-sample burst from channel 3 into fBuf by pacer or
''' polling. An error on either read stops the timer and resets the button, and closing the form or
''' pressing Exit closes the driver.
''' </summary>
Public Class Form1
    Dim wInitialCode As Int16
    Dim wTotalBoard As Int16
    Private DataNum As Int16 = 30
    ''' <summary>
    ''' Bounds 0 to DataNum give 31 slots, and the display loop shows only indexes 0 to DataNum - 1.
    ''' </summary>
    Private fBuf(DataNum) As Single

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        P1602_DriverClose()
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wInitialCode = P1602_DriverInit(wTotalBoard)
        If wInitialCode <> 0 Then
            MsgBox("Board Not Found in this system !!!")
            btnActive.Enabled = False
            tbxTotal.Text = "0"
        End If
        tbxTotal.Text = wTotalBoard
        ' Board numbers are zero-based, so two boards give a selectable range of 0 to 1.
        nudActive.Maximum = wTotalBoard - 1
        nudActive.Minimum = 0
        rbnPoll.Checked = True
    End Sub

    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActive.Click
        Dim ErrorCode As Integer
        If (Val(nudActive.Value) > Val(tbxTotal.Text) Or Val(nudActive.Value) < 0) Then
            MsgBox("Invalid board number, Pls retry!!", , "Error!!")
        End If
        ErrorCode = P1602_ActiveBoard(CShort(nudActive.Value))
        If ErrorCode <> 0 Then
            MsgBox("Fail to active the board!!")
            Exit Sub
        End If
        ' The button caption doubles as the run state: "Active" means stopped, so this click
        ' starts the timer.
        If btnActive.Text = "Active" Then
            Timer1.Enabled = True
            btnActive.Text = "STOP"
        Else
            Timer1.Enabled = False
            btnActive.Text = "Active"
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Value As Single
        Dim Channel As Short
        Dim ErrorCode As Integer
        lbxAD.Items.Clear()
        ' Each channel is selected, given a 23 µs wait, then read singly, so one tick runs 32
        ' select-wait-read cycles.
        For Channel = 0 To 31
            ErrorCode = P1602_SetChannelConfig(Channel, 0)
            ErrorCode = P1602_DelayUs(23) '23us
            ErrorCode = P1602_AdPolling(Value)
            ' The first failing channel ends the run, leaving a partial list and skipping the
            ' burst.
            If ErrorCode <> 0 Then
                Timer1.Enabled = False
                btnActive.Text = "Active"
                ErrorCode = MsgBox("The Return Error Code = " & Str(ErrorCode), MsgBoxStyle.OkOnly, "P1602 Return Error Code !")
                Exit Sub
            Else
                lbxAD.Items.Add("Channel " & CStr(Channel) & " " & Format(Value, "#0.000"))
            End If
        Next Channel
        lbxADChannel.Items.Clear()
        lbxADChannel.Items.Add("Channel 3")
        ErrorCode = P1602_SetChannelConfig(3, 0)
        ErrorCode = P1602_DelayUs(23)
        If rbnPac.Checked = True Then
            ErrorCode = P1602_AdsPacer(fBuf(0), DataNum, 80)
            lbxADChannel.Items.Add("Pacer Test")
        Else
            ErrorCode = P1602_AdsPolling(fBuf(0), DataNum)
            lbxADChannel.Items.Add("Polling Test")
        End If

        ' Only the burst call's code is tested here, because the config and delay results were
        ' overwritten.
        If (ErrorCode <> 0) Then
            Timer1.Enabled = False
            btnActive.Text = "Active"
            ErrorCode = MsgBox("The Return Error Code = " & Str(ErrorCode), MsgBoxStyle.OkOnly, "P1602 Return Error Code !")
            Exit Sub
        Else
            Dim i As Int16

            For i = 0 To DataNum - 1
                lbxADChannel.Items.Add(Format(fBuf(i), "#0.000"))
            Next
            ' Lets the form process pending messages so the lists repaint before the next tick.
            Application.DoEvents()
        End If

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' The driver is closed here before the application is told to exit.
        P1602_DriverClose()
        Application.Exit()
        Close()
    End Sub
End Class
