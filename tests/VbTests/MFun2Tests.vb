Imports Xunit

Public Class MFun2Tests
    ' The output pattern, 320 codes in runs of 64: down from 2048 in steps of 16, up from 1024,
    ' then 2048, 1536 and 2048.
    Private Shared Function Pattern(ByVal i As Integer) As Integer
        ' Positions repeat every 320 outputs. For example, i = 330 maps to 10, which gives 2048 −
        ' 160 = 1888.
        i = i Mod 320
        If i < 64 Then Return 2048 - 16 * i
        ' This is the rising run: i = 64 gives 1024 and i = 127 gives 2032.
        If i < 128 Then Return 2048 - 16 * (128 - i)
        If i >= 192 AndAlso i < 256 Then Return 1536
        Return 2048
    End Function

    <Fact>
    Public Sub ATickLogsSamplesThatFollowTheOutputPattern()
        Using form As M_Fun_2.Form1 = Ui.Open(Of M_Fun_2.Form1)("P1602_BOARDS")
            Ui.Find(form, "btnActive").PerformClick()
            Dim log As ListBox.ObjectCollection = Ui.Find(form, "lbxData").Items
            Ui.RunUntil(Function() log.Count = 499)
            For i As Integer = 1 To 499
                ' Row i pairs a zero-padded index with the hex word the P1602 reads when channel
                ' 0's loopback carries Pattern(i).
                Assert.Equal(Format(i, "00#") & "->" & Hex(Cards.Raw1602(Cards.DaVolts(Pattern(i)))), log(i - 1))
            Next
        End Using
    End Sub
End Class
