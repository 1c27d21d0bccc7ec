Imports Xunit

Public Class MFun1Tests
    <Fact>
    Public Sub TheAmplitudeAndWaveCountTypedInShowInTheReadings()
        Using form As M_Fun_1.Form1 = Ui.Open(Of M_Fun_1.Form1)("P1202_BOARDS")
            Ui.Find(form, "tbxDaFre").Text = "20"
            Ui.Find(form, "tbxDaWave").Text = "2"
            Ui.Find(form, "tbxDaAmp").Text = "3"
            Dim active As Button = Ui.Find(form, "btnActive")
            ' The queued click arrives through the message loop once the run started below is
            ' under way. That second click ends the run, so the first PerformClick returns.
            Ui.Later(AddressOf active.PerformClick)
            active.PerformClick()

            ' Two periods of 20 points at 3 V peak, then D/A 0 holds the last point.
            Dim log As ListBox.ObjectCollection = Ui.Find(form, "lbxData").Items
            ' Two periods of 20 points fill rows 0 to 39. The last 60 rows repeat point 19: 3
            ' sin(2π·19/20) ≈ −0.927.
            Assert.Equal(100, log.Count)
            For i As Integer = 0 To 99
                Dim volts As Single = CSng(3 * Math.Sin(2 * Math.PI * (Math.Min(i, 39) Mod 20) / 20))
                Assert.Equal(Format(volts, "#0.000"), log(i))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AnAmplitudeClearedDuringTheRunReadsAsZero()
        Using form As M_Fun_1.Form1 = Ui.Open(Of M_Fun_1.Form1)("P1202_BOARDS")
            Dim active As Button = Ui.Find(form, "btnActive")
            ' 100 ms into the run the amplitude box is emptied, and a click 100 ms after that ends
            ' the run.
            Ui.Later(Sub()
                         Ui.Find(form, "tbxDaAmp").Text = ""
                         Ui.Later(AddressOf active.PerformClick, 100)
                     End Sub, 100)
            active.PerformClick()

            Dim log As ListBox.ObjectCollection = Ui.Find(form, "lbxData").Items
            Assert.Equal(100, log.Count)
            ' Val reads the leading number of each row, so both "0.000" and "-0.000" count as 0.
            Assert.All(log.Cast(Of String)(), Sub(row) Assert.Equal(0, Val(row)))
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheWindowDuringTheRunEndsIt()
        Dim form As M_Fun_1.Form1 = Ui.Open(Of M_Fun_1.Form1)("P1202_BOARDS")
        ' Close comes from the message loop 300 ms into the run and must make the blocking click
        ' return. A form shown modelessly is disposed when closed, so there is no Using here.
        Ui.Later(AddressOf form.Close, 300)
        Ui.Find(form, "btnActive").PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
