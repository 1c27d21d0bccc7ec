using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using Xunit;

public class CardTests
{
    // The rows where the plot's first column has the colour.
    static List<int> FirstColumn(Bitmap plot, Color colour)
    {
        var rows = new List<int>();
        for (int y = 0; y < plot.Height; y++)
            if (plot.GetPixel(0, y).ToArgb() == colour.ToArgb()) rows.Add(y);
        return rows;
    }

    static Card.Form1 OpenWithTwoBoards(int first, int second, int secondBoard)
    {
        var form = Ui.Open<Card.Form1>("P1202_BOARDS", 2);
        Ui.Find<ComboBox>(form, "cbxScanCH1").SelectedIndex = first;
        Ui.Find<ComboBox>(form, "cbxScanCH2").SelectedIndex = second;
        Ui.Find<NumericUpDown>(form, "nudActive1").Value = secondBoard;
        Ui.Find<ComboBox>(form, "cbxScanCH3").SelectedIndex = 6;
        return form;
    }

    [Theory]
    [InlineData(3, 0, "Blue", "Red")]
    [InlineData(0, 3, "Red", "Blue")]
    public void TwoBoardsScanAndDrawUntilStopWithTheLegendInChannelOrder(int first, int second, string firstLegend, string secondLegend)
    {
        using (var form = OpenWithTwoBoards(first, second, 1))
        {
            var active = Ui.Find<Button>(form, "btnActive");
            Bitmap plot = null;
            Ui.Later(() => { plot = Ui.Screenshot(Ui.Find<PictureBox>(form, "pbGB")); active.PerformClick(); }, 500);
            active.PerformClick();

            Assert.Equal("Active", active.Text);
            Assert.Equal(Color.FromName(firstLegend), Ui.Find<Label>(form, "Label4").ForeColor);
            Assert.Equal(Color.FromName(secondLegend), Ui.Find<Label>(form, "Label5").ForeColor);
            // The lower channel draws red: channel 0, wired to D/A 0 at 0 V, is the centre line.
            // Channel 3 draws blue and board 1's channel 6 black: 4 V sines, codes 409..3685,
            // rows 10 to 90 of the 100-row plot.
            Assert.InRange(Ui.Rows(plot, Color.Red).Count, 1, 2);
            Assert.InRange(Ui.Rows(plot, Color.Blue).Count, 78, 82);
            Assert.InRange(Ui.Rows(plot, Color.Black).Count, 78, 82);
            // Board 1 reads 300 samples a time, so the drawn block starts at phase 40 of 60:
            // -3.46 V, row 85, going on to row 86 at the next point.
            Assert.NotEmpty(FirstColumn(plot, Color.Black));
            Assert.All(FirstColumn(plot, Color.Black), row => Assert.InRange(row, 83, 88));
        }
    }

    [Fact]
    public void ABoardPastTheTotalFailsToActivateAndNoScanStarts()
    {
        using (var form = OpenWithTwoBoards(0, 1, 5))
        {
            var active = Ui.Find<Button>(form, "btnActive");
            string later = null;
            Ui.Later(() => { later = active.Text; if (later == "STOP") active.PerformClick(); }, 300);
            Assert.Equal("Fail to active the board!!", Ui.MessageDuring(active.PerformClick));
            Ui.RunUntil(() => later != null);
            Assert.Equal("Active", later);
        }
    }

    [Fact]
    public void StopEndsTheScanWithoutSettingItUpAgain()
    {
        using (var form = OpenWithTwoBoards(0, 3, 1))
        {
            // A channel picked during the scan is for the next start: the legend stays.
            var active = Ui.Find<Button>(form, "btnActive");
            Ui.Later(() => { Ui.Find<ComboBox>(form, "cbxScanCH1").SelectedIndex = 31; active.PerformClick(); }, 300);
            active.PerformClick();

            Assert.Equal("Active", active.Text);
            Assert.Equal(Color.Red, Ui.Find<Label>(form, "Label4").ForeColor);
        }
    }

    [Fact]
    public void ExitDuringTheScanEndsIt()
    {
        var form = OpenWithTwoBoards(0, 1, 1);
        Ui.Later(Ui.Find<Button>(form, "btnExit").PerformClick, 300);
        Ui.Find<Button>(form, "btnActive").PerformClick();
        Assert.True(form.IsDisposed);
    }
}
