Imports System.Reflection
Imports Xunit

''' <summary>
''' Drives a program's form the way a user does, under Mono's Windows Forms.
''' </summary>
Module Ui
    ''' <summary>
    ''' Sets the board count the simulated card reports, then opens the form as the program's
    ''' start does.
    ''' </summary>
    Function Open(Of T As {Form, New})(ByVal boardsVariable As String, Optional ByVal boards As Integer = 1) As T
        Environment.SetEnvironmentVariable(boardsVariable, CStr(boards))
        Dim form As T = Nothing
        Assert.Null(MessageDuring(Sub()
                                      form = New T()
                                      form.Show()
                                  End Sub))
        Return form
    End Function

    ''' <summary>
    ''' Runs action, closing the message boxes that open meanwhile; returns the first one's text,
    ''' or Nothing when none opened.
    ''' </summary>
    Function MessageDuring(ByVal action As Action) As String
        Dim text As String = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In New ArrayList(Application.OpenForms)
                                           If box.GetType().Name = "MessageBoxForm" Then
                                               If text Is Nothing Then text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                               box.Close()
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return text
    End Function

    ''' <summary>A control, or a tool strip item, of the form by its name.</summary>
    Function Find(ByVal form As Form, ByVal name As String) As Object
        Dim found As Control() = form.Controls.Find(name, True)
        If found.Length > 0 Then Return found(0)
        For Each strip As ToolStrip In form.Controls.OfType(Of ToolStrip)()
            If strip.Items.ContainsKey(name) Then Return strip.Items(name)
        Next
        Throw New ArgumentException(name)
    End Function

    ''' <summary>A click on a control that has no PerformClick, such as a picture box.</summary>
    Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs action once from the message loop, ms from now. A click posted so before the click
    ''' that starts a loop running until STOP ends that loop.
    ''' </summary>
    Sub Later(ByVal action As Action, Optional ByVal ms As Integer = 1)
        Dim timer As New Timer With {.Interval = ms}
        AddHandler timer.Tick, Sub()
                                   timer.Dispose()
                                   action()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>How many rows of what the screen shows of a control hold a pixel of the colour.</summary>
    Function RowsShowing(ByVal control As Control, ByVal colour As Color) As Integer
        Dim shot As New Bitmap(control.Width, control.Height)
        Using g As Graphics = Graphics.FromImage(shot)
            g.CopyFromScreen(control.PointToScreen(Point.Empty), Point.Empty, control.Size)
        End Using
        Return Enumerable.Range(0, shot.Height).Count(Function(y) Enumerable.Range(0, shot.Width).Any(Function(x) shot.GetPixel(x, y).ToArgb() = colour.ToArgb()))
    End Function

    ''' <summary>Lets the form's timers run until done holds.</summary>
    Sub RunUntil(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 20)
        Dim clock As Stopwatch = Stopwatch.StartNew()
        Do Until done()
            If clock.Elapsed.TotalSeconds > seconds Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub
End Module
