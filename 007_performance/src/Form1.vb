''' <summary>
''' Measures how fast three P1202 driver calls run on a chosen board. Loading the form starts the
''' driver and limits the board selector to the number of boards found. Clicking btnActive activates
''' the selected board, then calls P1202_Do, P1202_Di and P1202_Da in turn, each in its own tight
''' loop timed with GetTickCount, and shows the seconds taken and the rate in MHz in lblMsg. A
''' nonzero return code from any call stops the whole test and puts the button text back. The driver
''' is closed from either the exit button or the form's closing.
''' </summary>
Public Class Form1
    Private TimeCount As Integer
    Dim wInitialCode As Int16
    Dim wTotalBoard As Int16

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Timer1.Enabled = False

        P1202.P1202_DriverClose()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wInitialCode = P1202.P1202_DriverInit(wTotalBoard)

        If (wInitialCode <> 0) Then
            MsgBox("Board Not Found in this system !!!")
            nudActive.Enabled = False
            tbxTotal.Text = "0"
        End If

        tbxTotal.Text = Str(wTotalBoard)
        ' Boards are numbered from zero, so for example 3 boards allow the selector values 0
        ' through 2.
        nudActive.Maximum = wTotalBoard - 1
        nudActive.Minimum = 0
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TimeCount = TimeCount + 1
    End Sub

    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActive.Click
        Dim w_return As Integer

        Dim wDiValue As Int16
        Dim wLoop As Integer
        Dim wStart As Integer
        Dim [wEnd] As Integer
        Dim wMsg As String

        Dim dTime As Double
        Dim wPerformance As Double

        If ((Val(nudActive.Text) > Val(tbxTotal.Text)) Or (Val(nudActive.Text) < 0)) Then
            MsgBox("Invalid board number, Pls retry!!", , "Error!!")
        End If

        ' P1202_Do, P1202_Di and P1202_Da are called below without a board argument, so they act
        ' on the board activated here.
        w_return = P1202.P1202_ActiveBoard(nudActive.Value)
        If (w_return <> 0) Then
            MsgBox("Fail to active the board!!")
            Exit Sub
        End If

        ' Timer1 runs only while the test runs. Every exit after this point turns it off again.
        Timer1.Enabled = True
        btnActive.Text = "Waiting...."

        'P1202_Do
        lblMsg.Text = "Starting P1202_Do performance testing" + vbCrLf
        lblMsg.Text = lblMsg.Text + "please waiting..." + vbCrLf
        ' The loops below block the UI thread, so pending paints are processed here first. Without
        ' this, the "please waiting" text would not appear until the test ends.
        Application.DoEvents()

        Dim wDoValue As Int16
        ' The "&H" prefix makes Val read tbxOutput as hexadecimal, so "FF" gives 255.
        wDoValue = Val("&H" + tbxOutput.Text)

        wStart = GetTickCount()
        For wLoop = 0 To 1000000
            w_return = P1202.P1202_Do(wDoValue)
            If (w_return <> 0) Then
                w_return = MsgBox("The Return Error Code = " + Str(w_return), , "P1202 Return Error Code !")
                Timer1.Enabled = False
                btnActive.Text = "Active"
                Exit Sub
            End If
        Next wLoop
        [wEnd] = GetTickCount()

        ' GetTickCount counts in milliseconds, so dividing the difference by 1000 gives seconds.
        dTime = ([wEnd] - wStart) / 1000
        ' A million calls in dTime seconds is 1/dTime calls per microsecond, which is shown as
        ' MHz. For example, 0.5 s gives 2.000 MHz. Because this is Double division, a zero tick
        ' difference yields infinity rather than an error.
        wPerformance = 1 / dTime
        wMsg = "It take " + Format(dTime, "#0.000") + " Second" + vbCrLf + "to run 1,000,000 time P1202_Do()." + vbCrLf
        wMsg = wMsg + "The performance of P1202_Do() is " + Format(wPerformance, "#0.000") + "MHz" + vbCrLf

        'P1202_Di
        lblMsg.Text = lblMsg.Text + "Starting P1202_Di performance testing." + vbCrLf
        lblMsg.Text = lblMsg.Text + "Please waiting..." + vbCrLf
        Application.DoEvents()

        wStart = GetTickCount()
        For wLoop = 0 To 1000000
            ' Only the return code is checked here. The input value read into wDiValue is not
            ' shown.
            w_return = P1202.P1202_Di(wDiValue)
            If (w_return <> 0) Then
                w_return = MsgBox("The Return Error Code = " + Str(w_return), , "P1202 Return Error Code !")
                Timer1.Enabled = False
                btnActive.Text = "Active"
                Exit Sub
            End If
        Next wLoop
        [wEnd] = GetTickCount()

        dTime = ([wEnd] - wStart) / 1000
        wPerformance = 1 / dTime
        wMsg = wMsg + "It take " + Format(dTime, "#0.000") + " Second  " + vbCrLf + "to run 1,000,000 time P1202_Di()." + vbCrLf
        wMsg = wMsg + "The performance of P1202_Di() is " + Format(wPerformance, "#0.000") + "MHz" + vbCrLf

        'P1202_Da
        lblMsg.Text = lblMsg.Text + "Starting P1202_Da performance testing" + vbCrLf
        lblMsg.Text = lblMsg.Text + "please waiting..." + vbCrLf
        Application.DoEvents()

        wStart = GetTickCount()
        For wLoop = 0 To 1000000
            ' The arguments are fixed, so every iteration repeats the same request.
            w_return = P1202.P1202_Da(0, &H1234)
            If (w_return <> 0) Then
                w_return = MsgBox("The Return Error Code = " + Str(w_return), , "P1202 Return Error Code !")
                Timer1.Enabled = False
                btnActive.Text = "Active"
                Exit Sub
            End If
        Next wLoop
        [wEnd] = GetTickCount()

        dTime = ([wEnd] - wStart) / 1000
        wPerformance = 1 / dTime
        wMsg = wMsg + "It take " + Format(dTime, "#0.000") + " Second" + vbCrLf + " to run 1,000,000 time P1202_Da()." + vbCrLf
        wMsg = wMsg + "The performance of P1202_Da() is " + Format(wPerformance, "#0.000") + "MHz"

        ' lblMsg is replaced here, so the progress lines give way to the results of all three
        ' tests.
        lblMsg.Text = wMsg
        Timer1.Enabled = False
        btnActive.Text = "Active"
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Timer1.Enabled = False
        ' Me.Close raises FormClosed, whose handler also calls P1202_DriverClose.
        P1202.P1202_DriverClose()
        Me.Close()
    End Sub
End Class
