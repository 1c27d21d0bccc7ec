/*
 * Opens each of four forms with its simulated board count set to zero, checks for the not-found
 * message, a disabled activate button and a zero total, then clears the variable.
 */
using System;
using System.Windows.Forms;
using Xunit;

public class NoBoardTests
{
    [Theory]
    [InlineData(typeof(Card.Form1), "P1202_BOARDS")]
    [InlineData(typeof(MagicScan.Form1), "P1602_BOARDS")]
    [InlineData(typeof(Diag.Form1), "P1202_BOARDS")]
    [InlineData(typeof(MFun2.Form1), "P1602_BOARDS")]
    public void WithoutABoardTheFormSaysSoAndCannotBeActivated(Type program, string boardsVariable)
    {
        Environment.SetEnvironmentVariable(boardsVariable, "0");
        Form form = null;
        try
        {
            // Creating and showing the form inside MessageDuring closes the message box it opens,
            // so the test does not wait on it, and captures that box's text.
            string message = Ui.MessageDuring(() => { form = (Form)Activator.CreateInstance(program); form.Show(); });
            Assert.Equal("Board Not Found in this system !!!", message);
            Assert.False(Ui.Find<Button>(form, "btnActive").Enabled);
            Assert.Equal("0", Ui.Find<TextBox>(form, "tbxTotal").Text);
        }
        finally
        {
            Environment.SetEnvironmentVariable(boardsVariable, null);
            if (form != null) form.Dispose();
        }
    }
}
