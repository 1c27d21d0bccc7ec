Imports Xunit

Public Class NoBoardTests
    <Theory>
    <InlineData(GetType(Diag.Form1), "P1602_BOARDS", "tsbActive", "tstTotal")>
    <InlineData(GetType(AD.Form1), "P1602_BOARDS", "btnActive", "tbxTotal")>
    <InlineData(GetType(M_Fun_2.Form1), "P1602_BOARDS", "btnActive", "tbxTotal")>
    <InlineData(GetType(M_Fun_1.Form1), "P1202_BOARDS", "btnActive", "tbxTotal")>
    <InlineData(GetType(performance.Form1), "P1202_BOARDS", "nudActive", "tbxTotal")>
    <InlineData(GetType(captureB.Form1), "P1202_BOARDS", "btnActive", "tbxTotal")>
    Public Sub WithoutABoardTheFormSaysSoAndCannotBeActivated(ByVal program As Type, ByVal boardsVariable As String, ByVal disabled As String, ByVal total As String)
        ' Setting the count to 0 makes the simulated driver report no boards. The variable is set
        ' directly because Ui.Open would assert that no message box opens.
        Environment.SetEnvironmentVariable(boardsVariable, "0")
        Dim form As Form = Nothing
        Try
            Dim message As String = Ui.MessageDuring(Sub()
                                                         ' The warning is expected while the form is created
                                                         ' or shown. The form is assigned inside the lambda
                                                         ' so that Finally can still dispose it.
                                                         form = Activator.CreateInstance(program)
                                                         form.Show()
                                                     End Sub)
            Assert.Equal("Board Not Found in this system !!!", message)
            Assert.False(Ui.Find(form, disabled).Enabled)
            ' Trim tolerates padding around the displayed count.
            Assert.Equal("0", Trim(Ui.Find(form, total).Text))
        Finally
            ' Clearing the variable keeps the zero count from reaching later tests, and the
            ' disposal still runs when an assertion fails.
            Environment.SetEnvironmentVariable(boardsVariable, Nothing)
            If form IsNot Nothing Then form.Dispose()
        End Try
    End Sub
End Class
