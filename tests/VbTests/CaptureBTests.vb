Imports Xunit

Public Class CaptureBTests
    <Fact>
    Public Sub ACaptureFillsTheProgressBarAndLists200RowsOfTheFourChannels()
        Using form As captureB.Form1 = Ui.Open(Of captureB.Form1)("P1202_BOARDS")
            ' 200,000 samples at 8,000,000 / 400 a second take 10 seconds.
            Assert.Null(Ui.MessageDuring(AddressOf Ui.Find(form, "btnActive").PerformClick))

            Assert.Equal(100, Ui.Find(form, "ProgressBar1").Value)
            Dim log As ListBox.ObjectCollection = Ui.Find(form, "lbxData").Items
            Dim header As Integer = log.IndexOf("      CH0      CH1      CH2      CH7")
            Assert.Equal(header + 201, log.Count)
            ' Conversions go to channels 0, 1, 2 and 7 in turn; the rows skip the first frame.
            ' Channels 0 and 1 see D/A at 0 V.
            For j As Integer = 0 To 199
                Dim t As Integer = 4 * j + 4
                Assert.Equal(j & "   " & Cards.Code1202(0) & "     " & Cards.Code1202(0) & "     " &
                             Cards.Code1202(Cards.Sine(2, t + 2)) & "     " & Cards.Code1202(Cards.Sine(7, t + 3)), log(header + 1 + j))
            Next
        End Using
    End Sub
End Class
