/*
 * Drives Diag.Form1 through the Ui helpers: each test opens and activates the form, sets controls,
 * then waits with Ui.RunUntil until a tick writes a result back. One test checks that output bits
 * picked by clicking pictures come back as inputs; the other checks that a typed D/A voltage is
 * shown as a hex code, is read back on A/D channel 0, and falls to mid-scale when it is out of
 * range or not a number.
 */
using System.Windows.Forms;
using Xunit;

public class DiagTests
{
    static Diag.Form1 OpenActive()
    {
        var form = Ui.Open<Diag.Form1>("P1202_BOARDS");
        Ui.Find<Button>(form, "btnActive").PerformClick();
        return form;
    }

    [Fact]
    public void OutputsOneAndThreeShowFiveAsOutputAndAfterATickAsInput()
    {
        using (var form = OpenActive())
        {
            // Outputs 1 and 3 are bits 0 and 2, so the output value is 1 + 4 = 5.
            Ui.Click(Ui.Find<PictureBox>(form, "pbout1"));
            Ui.Click(Ui.Find<PictureBox>(form, "pbout3"));
            Assert.Equal("5", Ui.Find<Label>(form, "lblOutput").Text);

            var input = Ui.Find<Label>(form, "lblInput");
            // Blanking the label makes RunUntil wait for a tick that ran after the clicks, rather
            // than accept an older value.
            input.Text = "";
            Ui.RunUntil(() => input.Text != "");
            Assert.Equal("5", input.Text);
            var red = Ui.Find<PictureBox>(form, "pbRed").Image;
            var gray = Ui.Find<PictureBox>(form, "pbGray").Image;
            // Assert.Same compares references, so each pbin picture must hold the very Image of
            // pbRed or pbGray.
            for (int i = 1; i <= 16; i++)
                Assert.Same(i == 1 || i == 3 ? red : gray, Ui.Find<PictureBox>(form, "pbin" + i).Image);
        }
    }

    [Fact]
    public void TypedVoltageShowsInHexAndComesBackOnChannelZeroAndOutOfRangeOrNoNumberResetsToMidScale()
    {
        using (var form = OpenActive())
        {
            var typed = Ui.Find<TextBox>(form, "tbxDa0");
            var shown = Ui.Find<GroupBox>(form, "gbxDa0");
            var read = Ui.Find<TextBox>(form, "tbxADC0");

            // 3 V is code (3 + 10) / 20 * 4095 = 2661 (0xa65), read back as 2.996 V.
            typed.Text = "3";
            // Blanking the caption makes the next non-empty caption come from a tick that saw the
            // typed text.
            shown.Text = "";
            Ui.RunUntil(() => shown.Text != "");
            Assert.Equal("Channel 0 DA(HEX)=a65", shown.Text);
            Assert.Equal("2.996", read.Text);

            // Mid-scale is code 0x7ff, -0.002 V.
            typed.Text = "12";
            shown.Text = "";
            Ui.RunUntil(() => shown.Text != "");
            // 12 lies past the +10 V end, so the code falls back to 2047, which reads 2047 / 4095
            // * 20 - 10 = -0.0024 V.
            Assert.Equal("Channel 0 DA(HEX)=7ff", shown.Text);
            Assert.Equal("(0.002)", read.Text);
            Assert.Equal(0, Ui.Find<TrackBar>(form, "tbrDa0").Value);

            // A lone minus sign, typed before a number, keeps mid-scale and the ticks running.
            typed.Text = "-";
            shown.Text = "";
            Ui.RunUntil(() => shown.Text != "");
            // The result is mid-scale, as for 12, because the text holds no number.
            Assert.Equal("Channel 0 DA(HEX)=7ff", shown.Text);
        }
    }
}
