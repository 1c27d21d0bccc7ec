Imports Xunit

Public Class ADTests
    <Theory>
    <InlineData("rbnPoll", "Polling Test")>
    <InlineData("rbnPac", "Pacer Test")>
    Public Sub ATickListsAllChannelsThenABurstOfChannelThree(ByVal mode As String, ByVal title As String)
        Using form As AD.Form1 = Ui.Open(Of AD.Form1)("P1602_BOARDS")
            Ui.Find(form, "btnActive").PerformClick()
            Ui.Find(form, mode).Checked = True
            Dim burst As ListBox.ObjectCollection = Ui.Find(form, "lbxADChannel").Items
            ' The burst list is filled last, with two header rows and then 30 readings, so waiting
            ' for 32 items means both lists are complete.
            Ui.RunUntil(Function() burst.Count = 32)

            ' Conversions 0 to 31 read the channels in turn; channels 0 and 1 see D/A at 0 V.
            Dim channels As ListBox.ObjectCollection = Ui.Find(form, "lbxAD").Items
            Assert.Equal(32, channels.Count)
            For c As Integer = 0 To 31
                ' Channel c is read at conversion c. For example, channel 5 has a 50-conversion
                ' period, so it expects 4 sin(2π·5/50) ≈ 2.351 V.
                Dim volts As Single = If(c < 2, 0, CSng(Cards.Sine(c, c)))
                Assert.Equal("Channel " & c & " " & Format(volts, "#0.000"), channels(c))
            Next
            Assert.Equal("Channel 3", burst(0))
            Assert.Equal(title, burst(1))
            For i As Integer = 0 To 29
                ' The burst comes after the 32-conversion scan, so reading i is conversion 32 + i.
                ' Its 30 readings cover exactly one 30-conversion period of channel 3.
                Assert.Equal(Format(CSng(Cards.Sine(3, 32 + i)), "#0.000"), burst(2 + i))
            Next
        End Using
    End Sub
End Class
