/*
 * Drives one or two capture boards through the P1202 driver and plots their scanned samples live
 * in the pbGB picture box. Form1_Load starts the driver, shows the board count and fills the
 * channel pickers. btnActive_Click activates the chosen boards, marks the selected channels and
 * starts scanning. It then polls each board's status in a loop and calls ShowWave after every
 * successful read. The raw-data arrays and channel tables are form fields: the driver calls fill
 * them through out parameters, and ShowWave reads them. The Active button's text doubles as the
 * loop's run flag, and the driver is released when the form closes or Exit is pressed.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using P1202_Ns;

namespace Card
{
    public partial class Form1 : Form
    {
        // Variables for Buffer Status Function  //
        private ushort[] wCard0Buf = new ushort[300];  //original raw data
        /// <summary>
        /// ShowWave plots only this buffer, not wCard0Buf. Entries 0–99 give the red trace and
        /// 100–199 the blue one; entries 200–299 are not read by ShowWave.
        /// </summary>
        private ushort[] wCard0Buf1 = new ushort[300]; //buffer raw data

        private ushort[] wCard1Buf = new ushort[300];
        /// <summary>
        /// Second board's counterpart; ShowWave draws only its entries 100–199, as the black trace.
        /// </summary>
        private ushort[] wCard1Buf1 = new ushort[300];

        // Captured Channel mapping parameters
        private ushort[,] wChannelStatus = new ushort[2, 32];
        /// <summary>
        /// Row 0 belongs to the first board and row 1 to the second, with one entry per channel
        /// 0–31; the click handler sets a status entry to 1 for each channel to capture.
        /// </summary>
        private ushort[,] wChannelConfig = new ushort[2, 32];

        // Variables for Wave draw Function //
        private Pen P1 = new Pen(Color.Red);					// pen color

        /// <summary>
        /// Segment endpoints: point1/point2 for the red trace, point3/point4 for the blue and
        /// point5/point6 for the black; each end point becomes the next segment's start.
        /// </summary>
        private System.Drawing.PointF point1 = new System.Drawing.PointF();	//位置1(寫出路線)
        private System.Drawing.PointF point2 = new System.Drawing.PointF();
        private System.Drawing.PointF point3 = new System.Drawing.PointF();
        private System.Drawing.PointF point4 = new System.Drawing.PointF();
        private System.Drawing.PointF point5 = new System.Drawing.PointF();
        private System.Drawing.PointF point6 = new System.Drawing.PointF();

        private ushort wInitialCode;
        private ushort wTotalBoard;
        public Form1()
        {
            InitializeComponent();
        }

        // Form Initial
        private void Form1_Load(object sender, EventArgs e)
        {
            // A nonzero result means initialisation failed; wTotalBoard receives the number of
            // boards found.
            wInitialCode = P1202.DriverInit(out wTotalBoard);

            if (wInitialCode != 0)
            {
                MessageBox.Show("Board Not Found in this system !!!");
                btnActive.Enabled = false;
                tbxTotal.Text = "0";
            }
            tbxTotal.Text = Convert.ToString(wTotalBoard);

            // Total card setting
            nudActive.Maximum = wTotalBoard - 1;
            nudActive.Minimum = 0;

            nudActive1.Enabled = false;
            // The second board selector is usable only when more than one board is present.
            if (wTotalBoard > 1) nudActive1.Enabled = true;

            // Thirty-two entries, so each picker's SelectedIndex equals a channel number and a
            // column of wChannelStatus.
            for (ushort a = 0; a <= 31; a++)
            {
                cbxScanCH1.Items.Add("Channel " + a);
                cbxScanCH2.Items.Add("Channel " + a);
                cbxScanCH3.Items.Add("Channel " + a);
            }
            cbxScanCH1.SelectedIndex = 0;
            cbxScanCH2.SelectedIndex = 1;
            cbxScanCH3.SelectedIndex = 2;

        }

        // Subroutine to plot the wave			
        private void ShowWave()
        {
            System.Drawing.Graphics g = pbGB.CreateGraphics();

            g.Clear(pbGB.BackColor);	// 清除畫布
            point1.X = 0;	// 每次新資料從X=0重新寫入
            // Samples are scaled from 0–4096 onto the 100-pixel-high box and flipped so larger
            // values sit higher: raw 2048 gives 100 − 2048/40.96 = 50, the centre line, and raw 0
            // gives 100, the bottom edge.
            point1.Y = Convert.ToSingle(100 - (wCard0Buf1[0] / (4096 / 100.0))); // Card 0 Ch0 Scanning data
            point3.X = 0;	// 每次新資料從X=0重新寫入
            point3.Y = Convert.ToSingle(100 - (wCard0Buf1[0 + 100] / (4096 / 100.0))); // Card 0 Ch1 Scanning data

            // The black trace is drawn only when the total shown in tbxTotal exceeds one.
            if (Convert.ToInt16(tbxTotal.Text) > 1)
            {
                point5.X = 0;	// 每次新資料從X=0重新寫入
                point5.Y = Convert.ToSingle(100 - (wCard1Buf1[0 + 100] / (4096 / 100.0))); // 0-5V Card 1 Ch0 Scanning data
            }
            g.DrawLine(Pens.DarkBlue, 0, 50, 400, 50);	//horizontal center line

            // X steps by 4 pixels, so entries 0–99 span X = 0 to 396 across the 400-pixel box;
            // each pass draws one segment per trace.
            for (int a = 1; a <= 99; a++)
            {
                point2.X = a * 4;
                point2.Y = Convert.ToSingle(100 - (wCard0Buf1[a] / (4096 / 100.0))); // Card 0 Ch0 Scanning data 
                point4.X = a * 4;
                point4.Y = Convert.ToSingle(100 - (wCard0Buf1[a + 100] / (4096 / 100.0))); // Card 0 Ch1 Scanning data 
                g.DrawLine(P1, point1.X, point1.Y, point2.X, point2.Y);
                g.DrawLine(Pens.Blue, point3.X, point3.Y, point4.X, point4.Y);

                if (Convert.ToInt16(tbxTotal.Text) > 1)
                {
                    point6.X = a * 4;
                    point6.Y = Convert.ToSingle(100 - (wCard1Buf1[a + 100] / (4096 / 100.0))); // Card 1 Ch0 Scanning data 
                    g.DrawLine(Pens.Black, point5.X, point5.Y, point6.X, point6.Y);
                    point5 = point6;
                }
                point1 = point2;
                point3 = point4;
            }
            g.Dispose();
            // Lets pending paint and click messages run before the next read.
            Application.DoEvents();
        }

        // Active Button
        private void btnActive_Click(object sender, EventArgs e)
        {
            // The button text doubles as the run flag. A click during the loop re-enters this
            // handler, which only sets the text back to "Active" and so ends the loop below.
            if (btnActive.Text != "Active") { btnActive.Text = "Active"; return; }

            if (nudActive.Value > Convert.ToInt16(tbxTotal.Text) | nudActive.Value < 0)
            {
                MessageBox.Show("Invalid board number, Pls retry!!", "Error!!");
            }

            // A board is activated before its scan is started: board 0's scan follows this call,
            // and board 1's follows its own ActiveBoard call below.
            uint ReturnCode = P1202.ActiveBoard((ushort)nudActive.Value);
            if (ReturnCode != 0)
            {
                MessageBox.Show("Fail to active the board!!");
                return;
            }


            /////////////////////////////
            /// Card to measure buffer data
            /////////////////////////////
            for (ushort b = 0; b <= 31; b++)
            {
                // Clears the whole row so channels picked on an earlier run are not scanned again.
                wChannelStatus[0, b] = 0;
                wChannelConfig[0, b] = 0;
            }
            //selected channel for captured
            wChannelStatus[0, cbxScanCH1.SelectedIndex] = 1;
            // If both pickers name the same channel, only one flag is set.
            wChannelStatus[0, cbxScanCH2.SelectedIndex] = 1;
            // Keeps the red legend beside the lower-numbered channel and the blue one beside the
            // higher, whichever picker holds it.
            if (cbxScanCH1.SelectedIndex > cbxScanCH2.SelectedIndex)
            {
                Label4.ForeColor = System.Drawing.Color.Blue;
                Label5.ForeColor = System.Drawing.Color.Red;
            }
            else
            {
                Label4.ForeColor = System.Drawing.Color.Red;
                Label5.ForeColor = System.Drawing.Color.Blue;
            }

            //---- The function to active ------///
            ReturnCode = P1202.Card0_StartScan(2800, out wChannelStatus[0, 0], out wChannelConfig[0, 0], 100);
            // Passing element [0, 0] by reference hands the driver the start of row 0; a
            // rectangular array is stored row by row, so that row's 32 entries follow it.
            if (ReturnCode != 0)
            {
                MessageBox.Show("The Return Error Code = " + ReturnCode);
                return;
            }
            // Buffers are zeroed after the scan starts and before the first read.
            for (ushort i = 0; i <= 299; i++)
            {
                wCard0Buf[i] = 0;
                wCard0Buf1[i] = 0;
            }

            if (Convert.ToInt16(tbxTotal.Text) > 1)
            {
                ReturnCode = P1202.ActiveBoard((ushort)nudActive1.Value);
                if (ReturnCode != 0)
                {
                    MessageBox.Show("Fail to active the board!!");
                    return;
                }
                for (ushort b = 0; b <= 31; b++)
                {
                    wChannelStatus[1, b] = 0;
                    wChannelConfig[1, b] = 0;
                }
                //selected channel for captured
                wChannelStatus[1, cbxScanCH3.SelectedIndex] = 1;

                //---- The function to active ------///
                ReturnCode = P1202.Card1_StartScan(2800, out wChannelStatus[1, 0], out wChannelConfig[1, 0], 100);
                // As for board 0, element [1, 0] gives the driver the start of row 1.
                if (ReturnCode != 0)
                {
                    MessageBox.Show("The Return Error Code = " + ReturnCode);
                    return;
                }
                for (ushort i = 0; i <= 299; i++)
                {
                    wCard1Buf[i] = 0;
                    wCard1Buf1[i] = 0;
                }
            }

            // Set before the loop so its exit test passes; a click during the loop turns it back
            // to Active.
            btnActive.Text = "STOP";
            do
            {
                // Each pass reads board 0, then board 1 when present, filling the buffers through
                // their first elements as the StartScan calls do.
                ushort wStatus0, wStatus1;
                uint BufSize, SamplingRate;
                //////////////////
                /// Card 0
                /////////////////
                ReturnCode = P1202.Card0_ReadStatus(out wCard0Buf[0], out wCard0Buf1[0], out BufSize,
                                            out SamplingRate, out wStatus0);
                // This lets button clicks be handled between reads. Exit or closing the window
                // there disposes the form, which ends the loop.
                Application.DoEvents();
                // Leave at once if the form was disposed while events ran, since its controls can
                // no longer be used.
                if (IsDisposed) return;
                if (ReturnCode == 0)
                {
                    ShowWave();
                }
                else
                {
                    // Status 8 is treated as a FIFO overflow, which ends the run and restores the
                    // button; other failed reads draw nothing and the loop polls again.
                    if (wStatus0 == 8)
                    {
                        MessageBox.Show("The Card0 Return Error Code = " + wStatus0 + "FIFO overflow !");
                        btnActive.Text = "Active";
                        return;
                    }
                }


                ///////////////////
                if (Convert.ToInt16(tbxTotal.Text) > 1)
                {
                    ReturnCode = P1202.Card1_ReadStatus(out wCard1Buf[0], out wCard1Buf1[0], out BufSize,
                                                out SamplingRate, out wStatus1);
                    Application.DoEvents();
                    if (IsDisposed) return;
                    if (ReturnCode == 0)
                    {
                        // ShowWave redraws every trace from both boards' buffers, so one pass can
                        // repaint the box twice.
                        ShowWave();
                    }
                    else
                    {
                        if (wStatus1 == 8)
                        {
                            MessageBox.Show("FIFO overflow !");
                            btnActive.Text = "Active";
                            return;
                        }
                    }
                }

            } while (btnActive.Text != "Active");
        }


        // Exit button
        private void btnExit_Click(object sender, EventArgs e)
        {
            // Releases the driver before the message loop ends.
            P1202.DriverClose();
            Application.Exit();
            this.Close();
        }

        // Closing the window by any route also releases the driver.
        private void Form1_FormClosed(object sender, FormClosedEventArgs e)
        {
            P1202.DriverClose();
        }
    }
}
