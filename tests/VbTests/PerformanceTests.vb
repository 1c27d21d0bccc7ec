Imports System.Text.RegularExpressions
Imports Xunit

Public Class PerformanceTests
    <Fact>
    Public Sub TheReportNamesTheThreeCallsEachWithItsTimeAndRate()
        Using form As performance.Form1 = Ui.Open(Of performance.Form1)("P1202_BOARDS")
            Dim active As Button = Ui.Find(form, "btnActive")
            active.PerformClick()

            Assert.Equal("Active", active.Text)
            Dim report As MatchCollection = Regex.Matches(Ui.Find(form, "lblMsg").Text,
                "It take (\d+\.\d{3}) Second *\r\n *to run 1,000,000 time (P1202_D[oia])\(\)\.\r\nThe performance of \2\(\) is (\d+\.\d{3})MHz")
            ' The three reports must appear in the order Do, Di, Da.
            Assert.Equal({"P1202_Do", "P1202_Di", "P1202_Da"}, report.Cast(Of Match)().Select(Function(m) m.Groups(2).Value))
            ' For example, 1,000,000 calls in 0.250 s is 4,000,000 calls a second, reported as
            ' 4.000MHz.
            For Each call1 As Match In report
                ' The time is whole milliseconds, so its three decimals give the rate exactly.
                Assert.Equal(Format(1 / CDbl(call1.Groups(1).Value), "#0.000"), call1.Groups(3).Value)
            Next
        End Using
    End Sub
End Class
