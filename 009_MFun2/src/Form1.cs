/*
 * Drives a test window for a P1602 board through the P1602 class. Form1_Load initializes the
 * driver and shows the board count. btnActive_Click activates the chosen board, fills the wDa and
 * wAd buffers and toggles timer1. Each tick calls M_FUN_2 with both buffers, then plots and lists
 * the 500 values returned in wAd. The buffers are shared between the click handler and the tick,
 * so they are filled before the timer is first enabled.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using P1602_Ns;


namespace MFun2
{
    static class Program
    {
        /// <summary>
        /// The main entry point for the application.
        /// </summary>
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.SetCompatibleTextRenderingDefault(false);
            Application.Run(new Form1());
        }
    }

    public partial class Form1 : Form
    {
        /// <summary>
        /// wInitialCode keeps DriverInit's return code, and wTotalBoard keeps the board count that
        /// DriverInit writes through its out parameter.
        /// </summary>
        private ushort wInitialCode, wTotalBoard;
        private ushort[] wAd = new ushort[500];  // A/D conversion buffer
        private ushort[] wDa = new ushort[320];  // D/A conversion buffer
        public Form1()
        {
            InitializeComponent();
        }

        #region Event

        private void btnActive_Click(object sender, EventArgs e)
        {
            UInt32 ReturnCode;
            UInt16 ii;

            if ((nudActive.Value > Convert.ToInt16(tbxTotal.Text)) | (nudActive.Value < 0))
                MessageBox.Show("Invalid board number, Pls retry!!", "Error!!");

            ReturnCode = P1602.ActiveBoard((ushort)nudActive.Value);

            if (ReturnCode != 0)
            {
                MessageBox.Show("Fail to active the board!!");
                return;
            }

            // First 64 entries fall by 16 per step: ii=0 gives 2048 and ii=63 gives
            // 2048-1008=1040.
            for (ii = 0; ii <= 63; ii++)
                wDa[ii] = Convert.ToUInt16((2048 - (ii * 16)));

            // Next 64 entries climb back: ii=0 gives 2048-1024=1024 and ii=63 gives 2048-16=2032.
            for (ii = 0; ii <= 63; ii++)
                wDa[ii + 64] = Convert.ToUInt16((2048 - ((64 - ii) * 16)));

            // The last three 64-entry blocks hold levels 2048, 1536 and 2048, which fills all 320
            // entries.
            for (ii = 0; ii <= 63; ii++)
                wDa[ii + 128] = 2048;

            for (ii = 0; ii <= 63; ii++)
                wDa[ii + 192] = 1536;

            for (ii = 0; ii <= 63; ii++)
                wDa[ii + 256] = 2048;
            
            //Clear the buffer
            for (ii = 0; ii <= 499; ii++)
                wAd[ii] = 0;
            
            // The button caption holds the run state, so a second click stops the timer.
            if (btnActive.Text == "Active")
            {
                timer1.Enabled = true;
                btnActive.Text = "STOP";
            }
            else
            {
                timer1.Enabled = false;
                btnActive.Text = "Active";
            }
        }

        private void btnExit_Click(object sender, EventArgs e)
        {   
            P1602.DriverClose();            // close driver and relase all the resources
            Application.Exit();
            Close();
        }

        // Closing the window by any route also releases the driver.
        private void Form1_FormClosed(object sender, FormClosedEventArgs e)
        {
            P1602.DriverClose();
        }

        private void Form1_Load(object sender, EventArgs e)
        {
            // A nonzero return code means initialization failed.
            wInitialCode = P1602.DriverInit(out wTotalBoard);

            if (wInitialCode != 0)
            {
                MessageBox.Show("Board Not Found in this system !!!");
                btnActive.Enabled = false;
                tbxTotal.Text = "0";
            }

            tbxTotal.Text = Convert.ToString(wTotalBoard);
            // Board numbers are zero-based, so with 2 boards the selector spans 0 to 1.
            nudActive.Maximum = wTotalBoard - 1;
            nudActive.Minimum = 0;
        }

        #endregion

        private void timer1_Tick(object sender, System.EventArgs e)
        {
            UInt32 ll;
            lbxData.Items.Clear();                                                                   //Clear Item
            // The first elements are passed by reference so the driver reaches the whole arrays,
            // and 320 and 500 match the lengths of wDa and wAd.
            P1602.M_FUN_2(320, 50, out wDa[0], 80, 500, 0, out wAd[0]);                              //M_FUN_2 function call

            //plot graphics
            Pen MyPen = new Pen(Color.Red);
            Graphics g = pbGB.CreateGraphics();                                                
                PointF FirstPx = new PointF();
                PointF SecondPx = new PointF();					//define

                // Repaint the box first so the previous trace is wiped; lines drawn through
                // CreateGraphics are not kept by the control.
                pbGB.Refresh();
                FirstPx.X = 0;
                // The raw value is read as signed and mapped onto the 100-pixel height: 0 maps to
                // 50 (the centre line), 32767 to about 0 and -32768 to 100.
                FirstPx.Y = ((32768 - (Int16)wAd[0]) / 65536.0F) * 100;
                // One pixel per sample across the 500-pixel-wide box.
                for (ll = 1; ll <= 499; ll++)
                {
                    SecondPx.X = ll;
                    SecondPx.Y = ((32768 - (Int16)wAd[ll]) / 65536.0F) * 100;
                    g.DrawLine(MyPen, FirstPx.X, FirstPx.Y, SecondPx.X, SecondPx.Y);       // Draw line
                    g.DrawLine(Pens.DarkBlue, 0, 50, 500, 50);
                    // The list shows the unsigned raw value, not the signed value that is plotted.
                    lbxData.Items.Add((ll.ToString() + "->" + wAd[ll]));
                    FirstPx = SecondPx;

                }
                g.Dispose();
                MyPen.Dispose();
                // Lets the window process pending messages before the next tick.
                Application.DoEvents();
          
        }
    }
}
