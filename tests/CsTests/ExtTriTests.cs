/*
 * Runs MagicScan.Form1 for one pass on A/D channels 3 and 5 in each trigger mode. It then checks
 * all 500 log lines against the sines of Card1602, with zeros before the trigger. A second test
 * presses Exit during the scan and expects the form to be disposed.
 */
using System.Windows.Forms;
using Xunit;

public class ExtTriTests
{
    // Trigger mode, then how many of the 500 samples come before the trigger, where the inputs
    // read 0 V.
    [Theory]
    [InlineData(0, 0)]
    [InlineData(1, 500)]
    [InlineData(2, 250)]
    public void OnePassLogsBothChannelsAroundTheTrigger(int mode, int beforeTrigger)
    {
        using (var form = Ui.Open<MagicScan.Form1>("P1602_BOARDS"))
        {
            var active = Ui.Find<Button>(form, "btnActive");
            Ui.Find<ComboBox>(form, "cbxScanCH1").SelectedIndex = 3;
            Ui.Find<ComboBox>(form, "cbxScanCH2").SelectedIndex = 5;
            Ui.Find<ComboBox>(form, "cbxTriMode").SelectedIndex = mode;
            // The queued second press ends the pass, so the caption checked below must be back to
            // Active.
            Ui.Later(active.PerformClick);
            active.PerformClick();

            Assert.Equal("Active", active.Text);
            var log = Ui.Find<ListBox>(form, "lbxData").Items;
            Assert.Equal(500, log.Count);
            for (int i = 0; i < 500; i++)
            {
                // The two channels are converted in turn from the driver's start on.
                ushort first = i < beforeTrigger ? (ushort)0 : Card1602.Raw(Card1602.Volts(3, 2 * i));
                // Channel 5 takes the odd conversion after channel 3's even one; in mode 2,
                // entries 0 to 249 expect 0, and entry 250 uses conversions 500 and 501.
                ushort second = i < beforeTrigger ? (ushort)0 : Card1602.Raw(Card1602.Volts(5, 2 * i + 1));
                Assert.Equal("3 " + i + "->" + first + " 5 " + i + "->" + second, log[i]);
            }
        }
    }

    [Fact]
    public void ExitDuringTheScansEndsThem()
    {
        var form = Ui.Open<MagicScan.Form1>("P1602_BOARDS");
        Ui.Later(Ui.Find<Button>(form, "btnExit").PerformClick, 300);
        // The assertion needs Exit, pressed while the scan runs, to have disposed the form by the
        // time this press returns.
        Ui.Find<Button>(form, "btnActive").PerformClick();
        Assert.True(form.IsDisposed);
    }
}
