using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Xunit;

public class MFun2Tests
{
    // The output pattern, 320 codes in runs of 64: down from 2048 in steps of 16, up from 1024,
    // then 2048, 1536 and 2048.
    static int Pattern(int i)
    {
        i %= 320;
        return i < 64 ? 2048 - 16 * i : i < 128 ? 2048 - 16 * (128 - i) : i >= 192 && i < 256 ? 1536 : 2048;
    }

    [Fact]
    public void ATickLogsAndDrawsSamplesThatFollowTheOutputPattern()
    {
        using (var form = Ui.Open<MFun2.Form1>("P1602_BOARDS"))
        {
            Ui.Find<Button>(form, "btnActive").PerformClick();
            var log = Ui.Find<ListBox>(form, "lbxData").Items;
            Ui.RunUntil(() => log.Count == 499);
            // A/D channel 0 reads D/A 0, whose codes 0..4095 span -10..10 V.
            for (int i = 1; i <= 499; i++)
                Assert.Equal(i + "->" + Card1602.Raw(Pattern(i) / 4095.0 * 20 - 10), log[i - 1]);

            // Once the tick is over and its repaints have run, the box still shows the red trace:
            // from row 51, just under the blue zero line, down to row 75 (-5 V, the ramps' foot),
            // and along row 62 (the -2.5 V step).
            Ui.Find<Button>(form, "btnActive").PerformClick();
            var clock = System.Diagnostics.Stopwatch.StartNew();
            Ui.RunUntil(() => clock.ElapsedMilliseconds > 500);
            var plot = Ui.Screenshot(Ui.Find<PictureBox>(form, "pbGB"));
            Assert.Equal(Enumerable.Range(51, 25), Ui.Rows(plot, Color.Red));
            Assert.True(Enumerable.Range(195, 60).All(x => plot.GetPixel(x, 62).ToArgb() == Color.Red.ToArgb()));
        }
    }
}
