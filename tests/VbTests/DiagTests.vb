Imports Xunit

Public Class DiagTests
    ''' <summary>
    ''' This opens the form with one simulated P1602 board and presses the toolbar's active button,
    ''' so each test starts from an activated form.
    ''' </summary>
    Private Shared Function OpenActive() As Diag.Form1
        Dim form As Diag.Form1 = Ui.Open(Of Diag.Form1)("P1602_BOARDS")
        Ui.Find(form, "tsbActive").PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub OutputsOneAndThreeShowFiveAsOutputAndAfterATickAsInput()
        Using form As Diag.Form1 = OpenActive()
            Ui.Click(Ui.Find(form, "pbOut1"))
            Ui.Click(Ui.Find(form, "pbOut3"))
            ' Outputs 1 and 3 are bits 0 and 2 of the output word, so the word is 1 + 4 = 5.
            Assert.Equal("5", Ui.Find(form, "lblOutput").Text)

            Dim input As Label = Ui.Find(form, "lblInput")
            ' The label is blanked first so that the wait ends only when a timer tick has
            ' rewritten it, which makes the assertion check a fresh reading.
            input.Text = ""
            Ui.RunUntil(Function() input.Text <> "")
            Assert.Equal("5", input.Text)
            For i As Integer = 1 To 16
                Dim lamp As Bitmap = Ui.Find(form, "pbIn" & i).Image
                ' Only lamps 1 and 3 must show red at their top-left pixel. Every other lamp must
                ' show a different colour there.
                Assert.Equal(i = 1 OrElse i = 3, lamp.GetPixel(0, 0).ToArgb() = Color.Red.ToArgb())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TypedVoltageShowsInHexAndComesBackOnChannelZeroAndOutOfRangeResetsToMidScale()
        Using form As Diag.Form1 = OpenActive()
            Dim typed As TextBox = Ui.Find(form, "tbxDa0")
            Dim shown As GroupBox = Ui.Find(form, "gbxDa0")
            Dim read As TextBox = Ui.Find(form, "tbxADC0")

            ' 3 V is code (3 + 10) / 20 * 4095 = 2661.75, stored as 2662 (&HA66).
            typed.Text = "3"
            shown.Text = ""
            Ui.RunUntil(Function() shown.Text <> "")
            Assert.Equal("Channel 0 DA(HEX)=A66", shown.Text)
            ' Channel 0 reads the D/A output back, so the box shows the voltage of code 2662: 2662
            ' / 4095 × 20 − 10 ≈ 3.001 V.
            Assert.Equal(Format(CSng(Cards.DaVolts(2662)), "###,###.000"), read.Text)
            ' The plot of channel 0 is a flat red line, from its first point on.
            Ui.Find(form, "TabControl1").SelectedTab = Ui.Find(form, "tpgAD")
            shown.Text = ""
            Ui.RunUntil(Function() shown.Text <> "")
            ' A flat line puts red on at most two pixel rows of the screenshot, and at least one
            ' red row proves the line was drawn.
            Assert.InRange(Ui.RowsShowing(Ui.Find(form, "pbGB"), Color.Red), 1, 2)

            typed.Text = "12"
            shown.Text = ""
            Ui.RunUntil(Function() shown.Text <> "")
            ' 12 V is past the ±10 V range, so the code falls back to mid-scale &H7FF (2047), and
            ' the slider is expected at 0.
            Assert.Equal("Channel 0 DA(HEX)=7FF", shown.Text)
            Assert.Equal(Format(CSng(Cards.DaVolts(&H7FF)), "###,###.000"), read.Text)
            Assert.Equal(0, Ui.Find(form, "tbrDa0").Value)

            ' Past the 16-bit range too, on either channel.
            typed.Text = "40000"
            ' 40000 is beyond a Short as well as past the range. Both boxes are set so that each
            ' channel is checked for its own reset.
            Ui.Find(form, "tbxDa1").Text = "40000"
            shown.Text = ""
            Ui.RunUntil(Function() shown.Text <> "")
            Assert.Equal("Channel 0 DA(HEX)=7FF", shown.Text)
            Assert.Equal("Channel 1 DA(HEX)=7FF", Ui.Find(form, "gbxDa1").Text)
        End Using
    End Sub
End Class
