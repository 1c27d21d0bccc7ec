/*
 * A diagnostic panel for a board reached through the P1202 class, covering 16 digital outputs and
 * inputs, two D/A channels and two A/D channels drawn as traces. Form1_Load builds the picture-box
 * arrays, initialises the driver and fills the selectors. btnActive_Click activates the chosen
 * board and starts or stops timer1. Each tick reads the inputs, writes both D/A codes, samples two
 * A/D channels into fBufferC0 and fBufferC1, and plots them in pbGB. The text-change handlers and
 * the tick share DaVal0 and DaVal1.
 */
using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using System.Threading;
using P1202_Ns;
using controlArray;


namespace Diag
{
	public class Form1 : System.Windows.Forms.Form
	{
		private bool[] mpbof         = new bool[15];
		/// <summary>
		/// Filled in Form1_Load and indexed 1 to 16 by every loop; SignOutput takes the index from
		/// the number at the end of a control's name, so entry i must be box pbout i.
		/// </summary>
		private ArrayList mpbo       = new ArrayList();
		private ArrayList mpbi       = new ArrayList();	
		/// <summary>
		/// Sample buffers of wData floats each, filled by AdsPolling and read back by the readout
		/// and the plot.
		/// </summary>
		private float[] fBufferC0    = new float[wData];
		private float[] fBufferC1    = new float[wData];
		private const ushort wData	 = 100;
		System.Resources.ResourceManager rm = 
			new System.Resources.ResourceManager("ResourceClient.Images", System.Reflection.Assembly.GetExecutingAssembly());						
		/// <summary>
		/// Nonzero after DriverInit means no board was found; Form1_Load then disables btnActive.
		/// </summary>
		private ushort wInitialCode;
		private ushort wTotalBoard;
		/// <summary>
		/// 12-bit D/A codes from 0 to 4095, recomputed from the text boxes on each tick and reset
		/// to 0x7ff by the TextChanged handlers.
		/// </summary>
		private ushort DaVal0 ;
		private ushort DaVal1 ;

		private System.ComponentModel.IContainer components;
		internal System.Windows.Forms.ToolTip ToolTip1;
		private System.Windows.Forms.Label label35;
		private System.Windows.Forms.Label label36;
		private System.Windows.Forms.TextBox tbxTotal;
		private System.Windows.Forms.NumericUpDown nudActive;
		private System.Windows.Forms.Button btnActive;
		private System.Windows.Forms.Button btnExit;
		private System.Windows.Forms.Timer timer1;
		private System.Windows.Forms.TabControl tabControl1;
		private System.Windows.Forms.TabPage tabPage1;
		internal System.Windows.Forms.GroupBox GroupBox1;
		private System.Windows.Forms.PictureBox pbRed;
		private System.Windows.Forms.PictureBox pbGray;
		internal System.Windows.Forms.Label lblInput;
		internal System.Windows.Forms.Label Label1;
		internal System.Windows.Forms.Label Label2;
		internal System.Windows.Forms.Label lblOutput;
		internal System.Windows.Forms.GroupBox gbxInput;
		internal System.Windows.Forms.Label Label26;
		internal System.Windows.Forms.Label Label25;
		internal System.Windows.Forms.Label Label27;
		internal System.Windows.Forms.PictureBox pbin1;
		internal System.Windows.Forms.Label Label28;
		internal System.Windows.Forms.PictureBox pbin2;
		internal System.Windows.Forms.Label Label29;
		internal System.Windows.Forms.PictureBox pbin3;
		internal System.Windows.Forms.Label Label30;
		internal System.Windows.Forms.PictureBox pbin4;
		internal System.Windows.Forms.Label Label31;
		internal System.Windows.Forms.PictureBox pbin5;
		internal System.Windows.Forms.Label Label32;
		internal System.Windows.Forms.PictureBox pbin6;
		internal System.Windows.Forms.Label Label33;
		internal System.Windows.Forms.PictureBox pbin7;
		internal System.Windows.Forms.Label Label34;
		internal System.Windows.Forms.PictureBox pbin8;
		internal System.Windows.Forms.Label Label19;
		internal System.Windows.Forms.PictureBox pbin9;
		internal System.Windows.Forms.Label Label20;
		internal System.Windows.Forms.PictureBox pbin10;
		internal System.Windows.Forms.Label Label21;
		internal System.Windows.Forms.PictureBox pbin11;
		internal System.Windows.Forms.Label Label22;
		internal System.Windows.Forms.PictureBox pbin12;
		internal System.Windows.Forms.Label Label23;
		internal System.Windows.Forms.PictureBox pbin13;
		internal System.Windows.Forms.Label Label24;
		internal System.Windows.Forms.PictureBox pbin14;
		internal System.Windows.Forms.PictureBox pbin16;
		internal System.Windows.Forms.PictureBox pbin15;
		internal System.Windows.Forms.GroupBox gbxOutput;
		internal System.Windows.Forms.Label Label3;
		internal System.Windows.Forms.PictureBox pbout7;
		internal System.Windows.Forms.PictureBox pbout3;
		internal System.Windows.Forms.PictureBox pbout6;
		internal System.Windows.Forms.PictureBox pbout16;
		internal System.Windows.Forms.PictureBox pbout4;
		internal System.Windows.Forms.PictureBox pbout13;
		internal System.Windows.Forms.PictureBox pbout11;
		internal System.Windows.Forms.PictureBox pbout15;
		internal System.Windows.Forms.PictureBox pbout5;
		internal System.Windows.Forms.PictureBox pbout9;
		internal System.Windows.Forms.PictureBox pbout14;
		internal System.Windows.Forms.PictureBox pbout1;
		internal System.Windows.Forms.PictureBox pbout2;
		internal System.Windows.Forms.Label Label4;
		internal System.Windows.Forms.Label Label5;
		internal System.Windows.Forms.Label Label6;
		internal System.Windows.Forms.Label Label7;
		internal System.Windows.Forms.Label Label8;
		internal System.Windows.Forms.Label Label9;
		internal System.Windows.Forms.Label Label10;
		internal System.Windows.Forms.Label Label11;
		internal System.Windows.Forms.Label Label12;
		internal System.Windows.Forms.Label Label13;
		internal System.Windows.Forms.Label Label14;
		internal System.Windows.Forms.Label Label15;
		internal System.Windows.Forms.Label Label16;
		internal System.Windows.Forms.Label Label17;
		internal System.Windows.Forms.Label Label18;
		internal System.Windows.Forms.PictureBox pbout8;
		internal System.Windows.Forms.PictureBox pbout12;
		internal System.Windows.Forms.PictureBox pbout10;
		private System.Windows.Forms.TabPage tabPage2;
		private System.Windows.Forms.TabPage tabPage3;
		internal System.Windows.Forms.GroupBox GroupBox2;
		internal System.Windows.Forms.ComboBox cbxSelCh2;
		internal System.Windows.Forms.ComboBox cbxSelCh1;
		internal System.Windows.Forms.Label label53;
		internal System.Windows.Forms.Label label54;
		internal System.Windows.Forms.Label label55;
		internal System.Windows.Forms.Label label56;
		internal System.Windows.Forms.TextBox tbxADC0;
		internal System.Windows.Forms.TextBox tbxADC1;
		internal System.Windows.Forms.PictureBox pbGB;
		internal System.Windows.Forms.Label Label41;
		internal System.Windows.Forms.Label Label42;
		internal System.Windows.Forms.Label Label38;
		internal System.Windows.Forms.Label label37;
		internal System.Windows.Forms.Label Label40;
		internal System.Windows.Forms.Label Label39;
		internal System.Windows.Forms.Label label43;
		internal System.Windows.Forms.Label label44;
		internal System.Windows.Forms.GroupBox gbxDa1;
		internal System.Windows.Forms.Label label45;
		internal System.Windows.Forms.Label label46;
		internal System.Windows.Forms.Label label47;
		internal System.Windows.Forms.TrackBar tbrDa1;
		internal System.Windows.Forms.Label label48;
		internal System.Windows.Forms.TextBox tbxDa1;
		internal System.Windows.Forms.GroupBox gbxDa0;
		internal System.Windows.Forms.Label label49;
		internal System.Windows.Forms.Label label50;
		internal System.Windows.Forms.Label label51;
		internal System.Windows.Forms.TrackBar tbrDa0;
		internal System.Windows.Forms.TextBox tbxDa0;
		internal System.Windows.Forms.Label label52;

		private void Form1_Load(object sender, System.EventArgs e)
		{
			mpbo = ControlArrayUtils.getControlArray(gbxOutput, "pbout", "");
			mpbi = ControlArrayUtils.getControlArray(gbxInput, "pbin", "");

			// Both arrays must hold at least 17 entries, since index 16 is read. Only output boxes
			// get a Click handler; input boxes are display only.
			for(ushort i=1;i<=16;i++)
			{
				((PictureBox)mpbo[i]).Image = pbGray.Image;
				((PictureBox)mpbi[i]).Image = pbGray.Image;
				((PictureBox)mpbo[i]).SizeMode = PictureBoxSizeMode.StretchImage;
				((PictureBox)mpbi[i]).SizeMode = PictureBoxSizeMode.StretchImage;
				((PictureBox)mpbo[i]).Click += new System.EventHandler(SignOutput);
			}

			// DriverInit reports the board count through its out argument.
			wInitialCode = P1202.DriverInit(out wTotalBoard);
			if(wInitialCode != 0)
			{				
				MessageBox.Show("Board Not Found in this system !!!");
				btnActive.Enabled = false;
				tbxTotal.Text = "0";
			}
			tbxTotal.Text = Convert.ToString(wTotalBoard);
			// Boards are numbered from zero, so with 3 boards the selector allows 0 to 2.
			nudActive.Maximum = wTotalBoard - 1;
			nudActive.Minimum = 0; 
			// The tick uses SelectedIndex directly as the channel number, which holds because item
			// i sits at index i.
			for(ushort i=0;i<=31;i++)
			{
				cbxSelCh1.Items.Add(i);         
				cbxSelCh2.Items.Add(i);          
			}
			cbxSelCh1.SelectedIndex = 0;
			cbxSelCh2.SelectedIndex = 1;
			// The trackbars move in whole volts over the same -10 to 10 range the text boxes
			// accept.
			tbrDa0.Minimum = -10;
			tbrDa1.Minimum = tbrDa0.Minimum;
			tbrDa0.Maximum = 10;
			tbrDa1.Maximum = tbrDa0.Maximum;
		}

		// +++++++++++++++++++++++++++++++++++++++
		// +++++++++ DIO Output ++++++++++++++++++
		// +++++++++++++++++++++++++++++++++++++++
		private void SignOutput(object sender, System.EventArgs e)
		{
			PictureBox pb = (PictureBox)sender;
			// Remove(0,5) drops the five-character prefix, so "pbout12" gives 12.
			ushort index = Convert.ToUInt16(pb.Name.Remove(0,5)); // remove "pbout"
			// The images are compared by reference, so a box counts as set only while it holds the
			// very pbRed.Image object.
			if(((PictureBox)mpbo[index]).Image == pbGray.Image)
			{
				((PictureBox)mpbo[index]).Image = pbRed.Image;
			}
			else
			{
				((PictureBox)mpbo[index]).Image = pbGray.Image;
			}
			// The whole word is rebuilt from all 16 boxes on every click. Box j sets bit j-1, so
			// boxes 1 and 5 lit give 0x0011, shown as "11".
			ushort wValue = 0;
			for(ushort j=1;j<=16;j++)
			{
				if(((PictureBox)mpbo[j]).Image == pbRed.Image)
				{
					wValue |= (ushort)(1<<(j-1));
				}
			}

            lblOutput.Text = System.Convert.ToString(wValue,16).ToUpper();
            P1202.Do(wValue);
		}

		private void btnActive_Click(object sender, System.EventArgs e)
		{
			if(nudActive.Value > System.Convert.ToInt16(tbxTotal.Text) | nudActive.Value < 0)
			{
				MessageBox.Show("Invalid board number, Pls retry!!","Error!!");	
			}
			// ActiveBoard is called for both Start and Stop. If it fails, the handler returns with
			// the timer and button text unchanged.
			uint ReturnCode = P1202.ActiveBoard( (ushort)nudActive.Value);
			if(ReturnCode != 0)
			{
				MessageBox.Show("Fail to active the board!!"); 
				return;
			}
		
			// The button text doubles as the run state, so it must read exactly "Active", as set
			// by the designer and by the tick's error paths.
			if(btnActive.Text == "Active")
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

		private void btnExit_Click(object sender, System.EventArgs e)
		{
			// Application.Exit closes the form, which raises FormClosed, so DriverClose runs again
			// there.
			P1202.DriverClose();
			Application.Exit(); 
			this.Close();
		}

		private void Form1_FormClosed(object sender, System.Windows.Forms.FormClosedEventArgs e)
		{
			// Closing the window by any route stops the timer and releases the driver.
			timer1.Enabled = false;
			P1202.DriverClose();
		}

		private void timer1_Tick(object sender, System.EventArgs e)
		{
			// ++++++++++++++++++++++++++++++++++++++++
			// ++++++++++++++ Dio input +++++++++++++++
			// ++++++++++++++++++++++++++++++++++++++++
			ushort wValue;
			// Di returns all 16 input bits in one word.
			P1202.Di(out wValue);
			lblInput.Text = System.Convert.ToString  (wValue,16).ToUpper();
			for(ushort i=1;i<=16;i++)
			{
				// Bit i-1 drives box i, so 0x8001 lights pbin1 and pbin16.
				if(System.Convert.ToBoolean(wValue &(1<<(i-1))))
				{
					((PictureBox)mpbi[i]).Image = pbRed.Image;
				}
				else
				{
					((PictureBox)mpbi[i]).Image = pbGray.Image;
				}
			}
			// Lets pending UI messages, including a Stop click, run partway through the tick,
			// before the A/D work.
			Application.DoEvents();	
		
			//	**************************************
			//	***     Get D/A channel value      ***
			//	**************************************
			if(double.TryParse(tbxDa0.Text, out double da0) && da0<= 10 & da0>= -10)
			{
				// Maps -10..10 V onto 0..4095, truncating: -10 gives 0, 0 gives 2047 (0x7ff), 10
				// gives 4095. Invalid or out-of-range text skips this, and the last code stays in
				// force.
				DaVal0 = (ushort)((da0 + 10)/20*4095);
			}
			// Same mapping as channel 0. For example, 5 V gives 15/20*4095 = 3071.25, truncated to
			// 3071 (0xbff).
			if(double.TryParse(tbxDa1.Text, out double da1) && da1<= 10 & da1>= -10)
			{
				DaVal1 = (ushort)((da1 + 10)/20*4095);
			}

			// Both codes are written on every tick even when unchanged. The group box titles show
			// them in hex.
			P1202.Da(0, DaVal0);
			gbxDa0.Text = "Channel 0 DA(HEX)=" + Convert.ToString(DaVal0,16);
			P1202.Da(1, DaVal1);
			gbxDa1.Text = "Channel 1 DA(HEX)=" + Convert.ToString(DaVal1,16);

			// ***********************************************		
			// ***  Get A/D Channel Input Voltage Value.   ***
			// ***********************************************	
			ushort usChannel;
			ushort ReturnCode;
			// The second argument of SetChannelConfig is 0 for both channels.
			usChannel = (ushort)cbxSelCh1.SelectedIndex;
			// The return codes are summed, so ReturnCode is nonzero if any step failed. The code
			// shown to the user is that sum, not a single call's code.
			ReturnCode = P1202.SetChannelConfig(usChannel, 0);   
			ReturnCode = (ushort)(ReturnCode + P1202.DelayUs(23));  
			// AdsPolling gets the buffer through its first element, with wData as the count; later
			// code reads the samples from index 0 upward.
			ReturnCode = (ushort)(ReturnCode + P1202.AdsPolling(out fBufferC0[0], wData));
			if(ReturnCode != 0)
			{
				timer1.Enabled = false;
				btnActive.Text = "Active";
				MessageBox.Show("The Return Error Code = " + Convert.ToString(ReturnCode));
				// Returning here stops the run, skipping the second channel and the plot.
				return;
			}
			// Positives get grouping and three decimals, negatives go in parentheses, and zero
			// shows as "0". For example, -1.5 shows as "(1.500)".
			tbxADC0.Text = fBufferC0[0].ToString("##,###0.000;(##,###0.000);0");
				
			// Repeats the same configure, delay and poll sequence for the second selected channel,
			// filling fBufferC1.
			usChannel = (ushort)cbxSelCh2.SelectedIndex;
			ReturnCode = P1202.SetChannelConfig(usChannel, 0);   
			ReturnCode = (ushort)(ReturnCode + P1202.DelayUs(23)); 
			ReturnCode = (ushort)(ReturnCode + P1202.AdsPolling(out fBufferC1[0], wData));
			if(ReturnCode != 0)
			{
				timer1.Enabled = false;
				btnActive.Text = "Active";
				MessageBox.Show("The Return Error Code = " + Convert.ToString(ReturnCode));
				return;
			}
			tbxADC1.Text = fBufferC1[0].ToString("##,###0.000;(##,###0.000);0");

			// ***************************************
			// ***        Draw the wave            ***
			// ***************************************		
			pbGB.Refresh();				
			float fx1 = 0;	
			float fy2;
			// Vertical middle of the box, where the 0 V baseline is drawn.
			fy2 = pbGB.Height/2f;
			// Spreads 100 sample slots across the width; at 400 px that is 4 px per sample.
			float xr = (pbGB.Width)/100f;
			// 100/10 gives 10 px per volt. With y = (5 - v)*yr, +5 V lands at the top, 0 V at 50
			// and -5 V at the bottom; values beyond ±5 V fall outside the box.
			float yr = (pbGB.Height)/10f;
			// CreateGraphics draws straight onto the control, so the traces last only until the
			// next repaint. The Refresh above wipes the previous tick's traces first.
			Graphics grf = pbGB.CreateGraphics();
			grf.DrawLine(Pens.Black,fx1,fy2, fx1+pbGB.Width, fy2);
			float fX0 = 0;		
			float fX1 = 0;
			float fY1 = 0;
			float aX0 = 0;
			float fY0;
			fY0 = (5 - fBufferC0[0])*yr;
            float aY0 = (5 - fBufferC1[0]) * yr;
			// Joins samples 0 through 98 with 98 segments. Red is the cbxSelCh1 channel and blue
			// the cbxSelCh2 channel, matching the coloured lines in label54 and label53.
			for(int i = 1; i<99; i++)
			{		
				fX1 = i*xr;
				fY1 = (5 - fBufferC0[i])*yr;	// Y axis magnify
				float aX1, aY1;
				aX1 = i * xr;
				aY1 = (5 - fBufferC1[i]) * yr; 
				grf.DrawLine(Pens.Red, fX0, fY0, fX1, fY1);
				grf.DrawLine(Pens.Blue, aX0, aY0, aX1, aY1);
				fX0 = fX1;
				fY0 = fY1;
				aX0 = aX1;
				aY0 = aY1;
			}		
			// The Graphics object from CreateGraphics is released at the end of every tick.
			grf.Dispose();
			Application.DoEvents();	
		}

		private void tbrDa0_Scroll(object sender, System.EventArgs e)
		{
			// Setting the text raises tbxDa0_TextChanged, and the next tick turns the value into a
			// D/A code.
			tbxDa0.Text = Convert.ToString(tbrDa0.Value);
		}

		private void tbrDa1_Scroll(object sender, System.EventArgs e)
		{
			tbxDa1.Text = Convert.ToString(tbrDa1.Value);
		}

		private void tbxDa0_TextChanged(object sender, System.EventArgs e)
		{
			// Valid text leaves DaVal0 alone until the next tick converts it. Text that fails to
			// parse, or lies outside -10..10, resets the code to mid-scale and the trackbar to 0.
			if(!(float.TryParse(tbxDa0.Text, out float da0) && da0 <= 10 & da0 >= -10))
			{
				DaVal0 = 0x7ff;  // to get the value '0'
				tbrDa0.Value = 0;
			}
		}

		private void tbxDa1_TextChanged(object sender, System.EventArgs e)
		{
			// Same rule as channel 0 for tbxDa1, DaVal1 and tbrDa1.
			if(!(float.TryParse(tbxDa1.Text, out float da1) && da1 <= 10 & da1 >= -10))
			{
				DaVal1 = 0x7ff;  // to get the value '0'
				tbrDa1.Value = 0;
			}
		}


		/// <summary>
		/// InitializeComponent creates the controls and wires every handler named in this class;
		/// Form1_Load runs afterwards, when the form is first shown.
		/// </summary>
		public Form1()
		{
			//
			// Required for Windows Form Designer support
			//
			InitializeComponent();
		}

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			if( disposing )
			{
				if (components != null) 
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}

        #region Windows Form Designer generated code
        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.ToolTip1 = new System.Windows.Forms.ToolTip(this.components);
            this.label37 = new System.Windows.Forms.Label();
            this.label44 = new System.Windows.Forms.Label();
            this.label35 = new System.Windows.Forms.Label();
            this.label36 = new System.Windows.Forms.Label();
            this.tbxTotal = new System.Windows.Forms.TextBox();
            this.nudActive = new System.Windows.Forms.NumericUpDown();
            this.btnActive = new System.Windows.Forms.Button();
            this.btnExit = new System.Windows.Forms.Button();
            this.timer1 = new System.Windows.Forms.Timer(this.components);
            this.tabControl1 = new System.Windows.Forms.TabControl();
            this.tabPage1 = new System.Windows.Forms.TabPage();
            this.GroupBox1 = new System.Windows.Forms.GroupBox();
            this.pbRed = new System.Windows.Forms.PictureBox();
            this.pbGray = new System.Windows.Forms.PictureBox();
            this.lblInput = new System.Windows.Forms.Label();
            this.Label1 = new System.Windows.Forms.Label();
            this.Label2 = new System.Windows.Forms.Label();
            this.lblOutput = new System.Windows.Forms.Label();
            this.gbxInput = new System.Windows.Forms.GroupBox();
            this.Label26 = new System.Windows.Forms.Label();
            this.Label25 = new System.Windows.Forms.Label();
            this.Label27 = new System.Windows.Forms.Label();
            this.pbin1 = new System.Windows.Forms.PictureBox();
            this.Label28 = new System.Windows.Forms.Label();
            this.pbin2 = new System.Windows.Forms.PictureBox();
            this.Label29 = new System.Windows.Forms.Label();
            this.pbin3 = new System.Windows.Forms.PictureBox();
            this.Label30 = new System.Windows.Forms.Label();
            this.pbin4 = new System.Windows.Forms.PictureBox();
            this.Label31 = new System.Windows.Forms.Label();
            this.pbin5 = new System.Windows.Forms.PictureBox();
            this.Label32 = new System.Windows.Forms.Label();
            this.pbin6 = new System.Windows.Forms.PictureBox();
            this.Label33 = new System.Windows.Forms.Label();
            this.pbin7 = new System.Windows.Forms.PictureBox();
            this.Label34 = new System.Windows.Forms.Label();
            this.pbin8 = new System.Windows.Forms.PictureBox();
            this.Label19 = new System.Windows.Forms.Label();
            this.pbin9 = new System.Windows.Forms.PictureBox();
            this.Label20 = new System.Windows.Forms.Label();
            this.pbin10 = new System.Windows.Forms.PictureBox();
            this.Label21 = new System.Windows.Forms.Label();
            this.pbin11 = new System.Windows.Forms.PictureBox();
            this.Label22 = new System.Windows.Forms.Label();
            this.pbin12 = new System.Windows.Forms.PictureBox();
            this.Label23 = new System.Windows.Forms.Label();
            this.pbin13 = new System.Windows.Forms.PictureBox();
            this.Label24 = new System.Windows.Forms.Label();
            this.pbin14 = new System.Windows.Forms.PictureBox();
            this.pbin16 = new System.Windows.Forms.PictureBox();
            this.pbin15 = new System.Windows.Forms.PictureBox();
            this.gbxOutput = new System.Windows.Forms.GroupBox();
            this.Label3 = new System.Windows.Forms.Label();
            this.pbout7 = new System.Windows.Forms.PictureBox();
            this.pbout3 = new System.Windows.Forms.PictureBox();
            this.pbout6 = new System.Windows.Forms.PictureBox();
            this.pbout16 = new System.Windows.Forms.PictureBox();
            this.pbout4 = new System.Windows.Forms.PictureBox();
            this.pbout13 = new System.Windows.Forms.PictureBox();
            this.pbout11 = new System.Windows.Forms.PictureBox();
            this.pbout15 = new System.Windows.Forms.PictureBox();
            this.pbout5 = new System.Windows.Forms.PictureBox();
            this.pbout9 = new System.Windows.Forms.PictureBox();
            this.pbout14 = new System.Windows.Forms.PictureBox();
            this.pbout1 = new System.Windows.Forms.PictureBox();
            this.pbout2 = new System.Windows.Forms.PictureBox();
            this.Label4 = new System.Windows.Forms.Label();
            this.Label5 = new System.Windows.Forms.Label();
            this.Label6 = new System.Windows.Forms.Label();
            this.Label7 = new System.Windows.Forms.Label();
            this.Label8 = new System.Windows.Forms.Label();
            this.Label9 = new System.Windows.Forms.Label();
            this.Label10 = new System.Windows.Forms.Label();
            this.Label11 = new System.Windows.Forms.Label();
            this.Label12 = new System.Windows.Forms.Label();
            this.Label13 = new System.Windows.Forms.Label();
            this.Label14 = new System.Windows.Forms.Label();
            this.Label15 = new System.Windows.Forms.Label();
            this.Label16 = new System.Windows.Forms.Label();
            this.Label17 = new System.Windows.Forms.Label();
            this.Label18 = new System.Windows.Forms.Label();
            this.pbout8 = new System.Windows.Forms.PictureBox();
            this.pbout12 = new System.Windows.Forms.PictureBox();
            this.pbout10 = new System.Windows.Forms.PictureBox();
            this.tabPage2 = new System.Windows.Forms.TabPage();
            this.tabPage3 = new System.Windows.Forms.TabPage();
            this.GroupBox2 = new System.Windows.Forms.GroupBox();
            this.cbxSelCh2 = new System.Windows.Forms.ComboBox();
            this.cbxSelCh1 = new System.Windows.Forms.ComboBox();
            this.label53 = new System.Windows.Forms.Label();
            this.label54 = new System.Windows.Forms.Label();
            this.label55 = new System.Windows.Forms.Label();
            this.label56 = new System.Windows.Forms.Label();
            this.tbxADC0 = new System.Windows.Forms.TextBox();
            this.tbxADC1 = new System.Windows.Forms.TextBox();
            this.pbGB = new System.Windows.Forms.PictureBox();
            this.Label41 = new System.Windows.Forms.Label();
            this.Label42 = new System.Windows.Forms.Label();
            this.Label38 = new System.Windows.Forms.Label();
            this.Label40 = new System.Windows.Forms.Label();
            this.Label39 = new System.Windows.Forms.Label();
            this.label43 = new System.Windows.Forms.Label();
            this.gbxDa1 = new System.Windows.Forms.GroupBox();
            this.label45 = new System.Windows.Forms.Label();
            this.label46 = new System.Windows.Forms.Label();
            this.label47 = new System.Windows.Forms.Label();
            this.tbrDa1 = new System.Windows.Forms.TrackBar();
            this.label48 = new System.Windows.Forms.Label();
            this.tbxDa1 = new System.Windows.Forms.TextBox();
            this.gbxDa0 = new System.Windows.Forms.GroupBox();
            this.label49 = new System.Windows.Forms.Label();
            this.label50 = new System.Windows.Forms.Label();
            this.label51 = new System.Windows.Forms.Label();
            this.tbrDa0 = new System.Windows.Forms.TrackBar();
            this.tbxDa0 = new System.Windows.Forms.TextBox();
            this.label52 = new System.Windows.Forms.Label();
            ((System.ComponentModel.ISupportInitialize)(this.nudActive)).BeginInit();
            this.tabControl1.SuspendLayout();
            this.tabPage1.SuspendLayout();
            this.GroupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbRed)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbGray)).BeginInit();
            this.gbxInput.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbin1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin4)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin5)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin6)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin7)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin8)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin9)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin10)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin11)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin12)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin13)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin14)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin16)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin15)).BeginInit();
            this.gbxOutput.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbout7)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout6)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout16)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout4)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout13)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout11)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout15)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout5)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout9)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout14)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout8)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout12)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout10)).BeginInit();
            this.tabPage2.SuspendLayout();
            this.tabPage3.SuspendLayout();
            this.GroupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbGB)).BeginInit();
            this.gbxDa1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.tbrDa1)).BeginInit();
            this.gbxDa0.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.tbrDa0)).BeginInit();
            this.SuspendLayout();
            // 
            // label37
            // 
            this.label37.AutoSize = true;
            this.label37.Font = new System.Drawing.Font("PMingLiU", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.label37.Location = new System.Drawing.Point(18, 35);
            this.label37.Name = "label37";
            this.label37.Size = new System.Drawing.Size(30, 16);
            this.label37.TabIndex = 1;
            this.label37.Text = "DA";
            this.ToolTip1.SetToolTip(this.label37, "Con3.pin18 with Con3.pin36");
            // 
            // label44
            // 
            this.label44.AutoSize = true;
            this.label44.Font = new System.Drawing.Font("PMingLiU", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.label44.Location = new System.Drawing.Point(18, 35);
            this.label44.Name = "label44";
            this.label44.Size = new System.Drawing.Size(30, 16);
            this.label44.TabIndex = 0;
            this.label44.Text = "DA";
            this.ToolTip1.SetToolTip(this.label44, "Con3.pin18 with Con3.pin17");
            // 
            // label35
            // 
            this.label35.AutoSize = true;
            this.label35.Location = new System.Drawing.Point(16, 9);
            this.label35.Name = "label35";
            this.label35.Size = new System.Drawing.Size(61, 12);
            this.label35.TabIndex = 243;
            this.label35.Text = "Total Board";
            // 
            // label36
            // 
            this.label36.AutoSize = true;
            this.label36.Location = new System.Drawing.Point(128, 8);
            this.label36.Name = "label36";
            this.label36.Size = new System.Drawing.Size(67, 12);
            this.label36.TabIndex = 244;
            this.label36.Text = "Active Board";
            // 
            // tbxTotal
            // 
            this.tbxTotal.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.tbxTotal.Location = new System.Drawing.Point(78, 5);
            this.tbxTotal.Name = "tbxTotal";
            this.tbxTotal.Size = new System.Drawing.Size(40, 22);
            this.tbxTotal.TabIndex = 245;
            // 
            // nudActive
            // 
            this.nudActive.BackColor = System.Drawing.Color.PaleTurquoise;
            this.nudActive.Location = new System.Drawing.Point(199, 5);
            this.nudActive.Name = "nudActive";
            this.nudActive.Size = new System.Drawing.Size(50, 22);
            this.nudActive.TabIndex = 246;
            // 
            // btnActive
            // 
            this.btnActive.Location = new System.Drawing.Point(255, 4);
            this.btnActive.Name = "btnActive";
            this.btnActive.Size = new System.Drawing.Size(75, 23);
            this.btnActive.TabIndex = 247;
            this.btnActive.Text = "Active";
            this.btnActive.UseVisualStyleBackColor = true;
            this.btnActive.Click += new System.EventHandler(this.btnActive_Click);
            // 
            // btnExit
            // 
            this.btnExit.Location = new System.Drawing.Point(330, 3);
            this.btnExit.Name = "btnExit";
            this.btnExit.Size = new System.Drawing.Size(61, 24);
            this.btnExit.TabIndex = 248;
            this.btnExit.Text = "Exit";
            this.btnExit.UseVisualStyleBackColor = true;
            this.btnExit.Click += new System.EventHandler(this.btnExit_Click);
            // 
            // timer1
            // 
            this.timer1.Tick += new System.EventHandler(this.timer1_Tick);
            // 
            // tabControl1
            // 
            this.tabControl1.Controls.Add(this.tabPage1);
            this.tabControl1.Controls.Add(this.tabPage2);
            this.tabControl1.Controls.Add(this.tabPage3);
            this.tabControl1.Location = new System.Drawing.Point(1, 33);
            this.tabControl1.Name = "tabControl1";
            this.tabControl1.SelectedIndex = 0;
            this.tabControl1.Size = new System.Drawing.Size(412, 297);
            this.tabControl1.TabIndex = 249;
            // 
            // tabPage1
            // 
            this.tabPage1.Controls.Add(this.GroupBox1);
            this.tabPage1.Controls.Add(this.gbxInput);
            this.tabPage1.Controls.Add(this.gbxOutput);
            this.tabPage1.Location = new System.Drawing.Point(4, 21);
            this.tabPage1.Name = "tabPage1";
            this.tabPage1.Padding = new System.Windows.Forms.Padding(3);
            this.tabPage1.Size = new System.Drawing.Size(404, 272);
            this.tabPage1.TabIndex = 0;
            this.tabPage1.Text = "Digital I/O";
            this.tabPage1.UseVisualStyleBackColor = true;
            // 
            // GroupBox1
            // 
            this.GroupBox1.Controls.Add(this.pbRed);
            this.GroupBox1.Controls.Add(this.pbGray);
            this.GroupBox1.Controls.Add(this.lblInput);
            this.GroupBox1.Controls.Add(this.Label1);
            this.GroupBox1.Controls.Add(this.Label2);
            this.GroupBox1.Controls.Add(this.lblOutput);
            this.GroupBox1.Location = new System.Drawing.Point(232, 7);
            this.GroupBox1.Name = "GroupBox1";
            this.GroupBox1.Size = new System.Drawing.Size(164, 258);
            this.GroupBox1.TabIndex = 245;
            this.GroupBox1.TabStop = false;
            this.GroupBox1.Text = "Digital Value";
            // 
            // pbRed
            // 
            this.pbRed.Enabled = false;
            this.pbRed.Image = global::Diag.Properties.Resources.red;
            this.pbRed.Location = new System.Drawing.Point(133, 238);
            this.pbRed.Name = "pbRed";
            this.pbRed.Size = new System.Drawing.Size(22, 20);
            this.pbRed.TabIndex = 250;
            this.pbRed.TabStop = false;
            // 
            // pbGray
            // 
            this.pbGray.Enabled = false;
            this.pbGray.Image = global::Diag.Properties.Resources.gray;
            this.pbGray.Location = new System.Drawing.Point(105, 238);
            this.pbGray.Name = "pbGray";
            this.pbGray.Size = new System.Drawing.Size(22, 20);
            this.pbGray.TabIndex = 249;
            this.pbGray.TabStop = false;
            // 
            // lblInput
            // 
            this.lblInput.AutoSize = true;
            this.lblInput.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.lblInput.Location = new System.Drawing.Point(32, 227);
            this.lblInput.Name = "lblInput";
            this.lblInput.Size = new System.Drawing.Size(0, 19);
            this.lblInput.TabIndex = 236;
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label1.Location = new System.Drawing.Point(6, 181);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(156, 19);
            this.Label1.TabIndex = 235;
            this.Label1.Text = "Output Value(HEX)";
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label2.Location = new System.Drawing.Point(6, 40);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(144, 19);
            this.Label2.TabIndex = 232;
            this.Label2.Text = "Input Value(HEX)";
            // 
            // lblOutput
            // 
            this.lblOutput.AutoSize = true;
            this.lblOutput.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.lblOutput.Location = new System.Drawing.Point(32, 85);
            this.lblOutput.Name = "lblOutput";
            this.lblOutput.Size = new System.Drawing.Size(0, 19);
            this.lblOutput.TabIndex = 233;
            // 
            // gbxInput
            // 
            this.gbxInput.Controls.Add(this.Label26);
            this.gbxInput.Controls.Add(this.Label25);
            this.gbxInput.Controls.Add(this.Label27);
            this.gbxInput.Controls.Add(this.pbin1);
            this.gbxInput.Controls.Add(this.Label28);
            this.gbxInput.Controls.Add(this.pbin2);
            this.gbxInput.Controls.Add(this.Label29);
            this.gbxInput.Controls.Add(this.pbin3);
            this.gbxInput.Controls.Add(this.Label30);
            this.gbxInput.Controls.Add(this.pbin4);
            this.gbxInput.Controls.Add(this.Label31);
            this.gbxInput.Controls.Add(this.pbin5);
            this.gbxInput.Controls.Add(this.Label32);
            this.gbxInput.Controls.Add(this.pbin6);
            this.gbxInput.Controls.Add(this.Label33);
            this.gbxInput.Controls.Add(this.pbin7);
            this.gbxInput.Controls.Add(this.Label34);
            this.gbxInput.Controls.Add(this.pbin8);
            this.gbxInput.Controls.Add(this.Label19);
            this.gbxInput.Controls.Add(this.pbin9);
            this.gbxInput.Controls.Add(this.Label20);
            this.gbxInput.Controls.Add(this.pbin10);
            this.gbxInput.Controls.Add(this.Label21);
            this.gbxInput.Controls.Add(this.pbin11);
            this.gbxInput.Controls.Add(this.Label22);
            this.gbxInput.Controls.Add(this.pbin12);
            this.gbxInput.Controls.Add(this.Label23);
            this.gbxInput.Controls.Add(this.pbin13);
            this.gbxInput.Controls.Add(this.Label24);
            this.gbxInput.Controls.Add(this.pbin14);
            this.gbxInput.Controls.Add(this.pbin16);
            this.gbxInput.Controls.Add(this.pbin15);
            this.gbxInput.Location = new System.Drawing.Point(9, 148);
            this.gbxInput.Name = "gbxInput";
            this.gbxInput.Size = new System.Drawing.Size(217, 117);
            this.gbxInput.TabIndex = 244;
            this.gbxInput.TabStop = false;
            this.gbxInput.Text = "Digital Input";
            // 
            // Label26
            // 
            this.Label26.AutoSize = true;
            this.Label26.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label26.Location = new System.Drawing.Point(6, 18);
            this.Label26.Name = "Label26";
            this.Label26.Size = new System.Drawing.Size(18, 19);
            this.Label26.TabIndex = 213;
            this.Label26.Text = "0";
            // 
            // Label25
            // 
            this.Label25.AutoSize = true;
            this.Label25.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label25.Location = new System.Drawing.Point(33, 17);
            this.Label25.Name = "Label25";
            this.Label25.Size = new System.Drawing.Size(18, 19);
            this.Label25.TabIndex = 214;
            this.Label25.Text = "1";
            // 
            // Label27
            // 
            this.Label27.AutoSize = true;
            this.Label27.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label27.Location = new System.Drawing.Point(188, 62);
            this.Label27.Name = "Label27";
            this.Label27.Size = new System.Drawing.Size(19, 19);
            this.Label27.TabIndex = 228;
            this.Label27.Text = "F";
            // 
            // pbin1
            // 
            this.pbin1.Location = new System.Drawing.Point(6, 39);
            this.pbin1.Name = "pbin1";
            this.pbin1.Size = new System.Drawing.Size(20, 20);
            this.pbin1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage;
            this.pbin1.TabIndex = 196;
            this.pbin1.TabStop = false;
            // 
            // Label28
            // 
            this.Label28.AutoSize = true;
            this.Label28.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label28.Location = new System.Drawing.Point(161, 62);
            this.Label28.Name = "Label28";
            this.Label28.Size = new System.Drawing.Size(20, 19);
            this.Label28.TabIndex = 227;
            this.Label28.Text = "E";
            // 
            // pbin2
            // 
            this.pbin2.Location = new System.Drawing.Point(31, 39);
            this.pbin2.Name = "pbin2";
            this.pbin2.Size = new System.Drawing.Size(20, 20);
            this.pbin2.TabIndex = 195;
            this.pbin2.TabStop = false;
            // 
            // Label29
            // 
            this.Label29.AutoSize = true;
            this.Label29.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label29.Location = new System.Drawing.Point(133, 62);
            this.Label29.Name = "Label29";
            this.Label29.Size = new System.Drawing.Size(22, 19);
            this.Label29.TabIndex = 226;
            this.Label29.Text = "D";
            // 
            // pbin3
            // 
            this.pbin3.Location = new System.Drawing.Point(57, 39);
            this.pbin3.Name = "pbin3";
            this.pbin3.Size = new System.Drawing.Size(20, 20);
            this.pbin3.TabIndex = 205;
            this.pbin3.TabStop = false;
            // 
            // Label30
            // 
            this.Label30.AutoSize = true;
            this.Label30.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label30.Location = new System.Drawing.Point(108, 62);
            this.Label30.Name = "Label30";
            this.Label30.Size = new System.Drawing.Size(21, 19);
            this.Label30.TabIndex = 225;
            this.Label30.Text = "C";
            // 
            // pbin4
            // 
            this.pbin4.Location = new System.Drawing.Point(83, 39);
            this.pbin4.Name = "pbin4";
            this.pbin4.Size = new System.Drawing.Size(20, 20);
            this.pbin4.TabIndex = 210;
            this.pbin4.TabStop = false;
            // 
            // Label31
            // 
            this.Label31.AutoSize = true;
            this.Label31.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label31.Location = new System.Drawing.Point(82, 62);
            this.Label31.Name = "Label31";
            this.Label31.Size = new System.Drawing.Size(21, 19);
            this.Label31.TabIndex = 224;
            this.Label31.Text = "B";
            // 
            // pbin5
            // 
            this.pbin5.Location = new System.Drawing.Point(109, 39);
            this.pbin5.Name = "pbin5";
            this.pbin5.Size = new System.Drawing.Size(20, 20);
            this.pbin5.TabIndex = 204;
            this.pbin5.TabStop = false;
            // 
            // Label32
            // 
            this.Label32.AutoSize = true;
            this.Label32.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label32.Location = new System.Drawing.Point(55, 62);
            this.Label32.Name = "Label32";
            this.Label32.Size = new System.Drawing.Size(22, 19);
            this.Label32.TabIndex = 223;
            this.Label32.Text = "A";
            // 
            // pbin6
            // 
            this.pbin6.Location = new System.Drawing.Point(135, 39);
            this.pbin6.Name = "pbin6";
            this.pbin6.Size = new System.Drawing.Size(20, 20);
            this.pbin6.TabIndex = 206;
            this.pbin6.TabStop = false;
            // 
            // Label33
            // 
            this.Label33.AutoSize = true;
            this.Label33.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label33.Location = new System.Drawing.Point(34, 62);
            this.Label33.Name = "Label33";
            this.Label33.Size = new System.Drawing.Size(18, 19);
            this.Label33.TabIndex = 222;
            this.Label33.Text = "9";
            // 
            // pbin7
            // 
            this.pbin7.Location = new System.Drawing.Point(161, 39);
            this.pbin7.Name = "pbin7";
            this.pbin7.Size = new System.Drawing.Size(20, 20);
            this.pbin7.TabIndex = 203;
            this.pbin7.TabStop = false;
            // 
            // Label34
            // 
            this.Label34.AutoSize = true;
            this.Label34.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label34.Location = new System.Drawing.Point(8, 62);
            this.Label34.Name = "Label34";
            this.Label34.Size = new System.Drawing.Size(18, 19);
            this.Label34.TabIndex = 221;
            this.Label34.Text = "8";
            // 
            // pbin8
            // 
            this.pbin8.Location = new System.Drawing.Point(187, 39);
            this.pbin8.Name = "pbin8";
            this.pbin8.Size = new System.Drawing.Size(20, 20);
            this.pbin8.TabIndex = 197;
            this.pbin8.TabStop = false;
            // 
            // Label19
            // 
            this.Label19.AutoSize = true;
            this.Label19.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label19.Location = new System.Drawing.Point(189, 17);
            this.Label19.Name = "Label19";
            this.Label19.Size = new System.Drawing.Size(18, 19);
            this.Label19.TabIndex = 220;
            this.Label19.Text = "7";
            // 
            // pbin9
            // 
            this.pbin9.Location = new System.Drawing.Point(6, 84);
            this.pbin9.Name = "pbin9";
            this.pbin9.Size = new System.Drawing.Size(20, 20);
            this.pbin9.TabIndex = 202;
            this.pbin9.TabStop = false;
            // 
            // Label20
            // 
            this.Label20.AutoSize = true;
            this.Label20.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label20.Location = new System.Drawing.Point(163, 17);
            this.Label20.Name = "Label20";
            this.Label20.Size = new System.Drawing.Size(18, 19);
            this.Label20.TabIndex = 219;
            this.Label20.Text = "6";
            // 
            // pbin10
            // 
            this.pbin10.Location = new System.Drawing.Point(31, 84);
            this.pbin10.Name = "pbin10";
            this.pbin10.Size = new System.Drawing.Size(20, 20);
            this.pbin10.TabIndex = 207;
            this.pbin10.TabStop = false;
            // 
            // Label21
            // 
            this.Label21.AutoSize = true;
            this.Label21.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label21.Location = new System.Drawing.Point(137, 17);
            this.Label21.Name = "Label21";
            this.Label21.Size = new System.Drawing.Size(18, 19);
            this.Label21.TabIndex = 218;
            this.Label21.Text = "5";
            // 
            // pbin11
            // 
            this.pbin11.Location = new System.Drawing.Point(57, 84);
            this.pbin11.Name = "pbin11";
            this.pbin11.Size = new System.Drawing.Size(20, 20);
            this.pbin11.TabIndex = 209;
            this.pbin11.TabStop = false;
            // 
            // Label22
            // 
            this.Label22.AutoSize = true;
            this.Label22.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label22.Location = new System.Drawing.Point(109, 17);
            this.Label22.Name = "Label22";
            this.Label22.Size = new System.Drawing.Size(18, 19);
            this.Label22.TabIndex = 217;
            this.Label22.Text = "4";
            // 
            // pbin12
            // 
            this.pbin12.Location = new System.Drawing.Point(83, 84);
            this.pbin12.Name = "pbin12";
            this.pbin12.Size = new System.Drawing.Size(20, 20);
            this.pbin12.TabIndex = 201;
            this.pbin12.TabStop = false;
            // 
            // Label23
            // 
            this.Label23.AutoSize = true;
            this.Label23.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label23.Location = new System.Drawing.Point(85, 17);
            this.Label23.Name = "Label23";
            this.Label23.Size = new System.Drawing.Size(18, 19);
            this.Label23.TabIndex = 216;
            this.Label23.Text = "3";
            // 
            // pbin13
            // 
            this.pbin13.Location = new System.Drawing.Point(109, 84);
            this.pbin13.Name = "pbin13";
            this.pbin13.Size = new System.Drawing.Size(20, 20);
            this.pbin13.TabIndex = 200;
            this.pbin13.TabStop = false;
            // 
            // Label24
            // 
            this.Label24.AutoSize = true;
            this.Label24.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label24.Location = new System.Drawing.Point(59, 17);
            this.Label24.Name = "Label24";
            this.Label24.Size = new System.Drawing.Size(18, 19);
            this.Label24.TabIndex = 215;
            this.Label24.Text = "2";
            // 
            // pbin14
            // 
            this.pbin14.Location = new System.Drawing.Point(135, 84);
            this.pbin14.Name = "pbin14";
            this.pbin14.Size = new System.Drawing.Size(20, 20);
            this.pbin14.TabIndex = 198;
            this.pbin14.TabStop = false;
            // 
            // pbin16
            // 
            this.pbin16.Location = new System.Drawing.Point(187, 84);
            this.pbin16.Name = "pbin16";
            this.pbin16.Size = new System.Drawing.Size(20, 20);
            this.pbin16.TabIndex = 199;
            this.pbin16.TabStop = false;
            // 
            // pbin15
            // 
            this.pbin15.Location = new System.Drawing.Point(161, 84);
            this.pbin15.Name = "pbin15";
            this.pbin15.Size = new System.Drawing.Size(20, 20);
            this.pbin15.TabIndex = 208;
            this.pbin15.TabStop = false;
            // 
            // gbxOutput
            // 
            this.gbxOutput.Controls.Add(this.Label3);
            this.gbxOutput.Controls.Add(this.pbout7);
            this.gbxOutput.Controls.Add(this.pbout3);
            this.gbxOutput.Controls.Add(this.pbout6);
            this.gbxOutput.Controls.Add(this.pbout16);
            this.gbxOutput.Controls.Add(this.pbout4);
            this.gbxOutput.Controls.Add(this.pbout13);
            this.gbxOutput.Controls.Add(this.pbout11);
            this.gbxOutput.Controls.Add(this.pbout15);
            this.gbxOutput.Controls.Add(this.pbout5);
            this.gbxOutput.Controls.Add(this.pbout9);
            this.gbxOutput.Controls.Add(this.pbout14);
            this.gbxOutput.Controls.Add(this.pbout1);
            this.gbxOutput.Controls.Add(this.pbout2);
            this.gbxOutput.Controls.Add(this.Label4);
            this.gbxOutput.Controls.Add(this.Label5);
            this.gbxOutput.Controls.Add(this.Label6);
            this.gbxOutput.Controls.Add(this.Label7);
            this.gbxOutput.Controls.Add(this.Label8);
            this.gbxOutput.Controls.Add(this.Label9);
            this.gbxOutput.Controls.Add(this.Label10);
            this.gbxOutput.Controls.Add(this.Label11);
            this.gbxOutput.Controls.Add(this.Label12);
            this.gbxOutput.Controls.Add(this.Label13);
            this.gbxOutput.Controls.Add(this.Label14);
            this.gbxOutput.Controls.Add(this.Label15);
            this.gbxOutput.Controls.Add(this.Label16);
            this.gbxOutput.Controls.Add(this.Label17);
            this.gbxOutput.Controls.Add(this.Label18);
            this.gbxOutput.Controls.Add(this.pbout8);
            this.gbxOutput.Controls.Add(this.pbout12);
            this.gbxOutput.Controls.Add(this.pbout10);
            this.gbxOutput.Location = new System.Drawing.Point(9, 7);
            this.gbxOutput.Name = "gbxOutput";
            this.gbxOutput.Size = new System.Drawing.Size(217, 117);
            this.gbxOutput.TabIndex = 243;
            this.gbxOutput.TabStop = false;
            this.gbxOutput.Text = "Digital Output";
            // 
            // Label3
            // 
            this.Label3.AutoSize = true;
            this.Label3.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label3.Location = new System.Drawing.Point(8, 17);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(18, 19);
            this.Label3.TabIndex = 179;
            this.Label3.Text = "0";
            // 
            // pbout7
            // 
            this.pbout7.Location = new System.Drawing.Point(163, 39);
            this.pbout7.Name = "pbout7";
            this.pbout7.Size = new System.Drawing.Size(20, 20);
            this.pbout7.TabIndex = 167;
            this.pbout7.TabStop = false;
            // 
            // pbout3
            // 
            this.pbout3.Location = new System.Drawing.Point(60, 39);
            this.pbout3.Name = "pbout3";
            this.pbout3.Size = new System.Drawing.Size(20, 20);
            this.pbout3.TabIndex = 163;
            this.pbout3.TabStop = false;
            // 
            // pbout6
            // 
            this.pbout6.Location = new System.Drawing.Point(138, 39);
            this.pbout6.Name = "pbout6";
            this.pbout6.Size = new System.Drawing.Size(20, 20);
            this.pbout6.TabIndex = 166;
            this.pbout6.TabStop = false;
            // 
            // pbout16
            // 
            this.pbout16.Location = new System.Drawing.Point(190, 84);
            this.pbout16.Name = "pbout16";
            this.pbout16.Size = new System.Drawing.Size(20, 20);
            this.pbout16.TabIndex = 169;
            this.pbout16.TabStop = false;
            // 
            // pbout4
            // 
            this.pbout4.Location = new System.Drawing.Point(86, 39);
            this.pbout4.Name = "pbout4";
            this.pbout4.Size = new System.Drawing.Size(20, 20);
            this.pbout4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pbout4.TabIndex = 164;
            this.pbout4.TabStop = false;
            // 
            // pbout13
            // 
            this.pbout13.Location = new System.Drawing.Point(112, 84);
            this.pbout13.Name = "pbout13";
            this.pbout13.Size = new System.Drawing.Size(20, 20);
            this.pbout13.TabIndex = 172;
            this.pbout13.TabStop = false;
            // 
            // pbout11
            // 
            this.pbout11.Location = new System.Drawing.Point(60, 84);
            this.pbout11.Name = "pbout11";
            this.pbout11.Size = new System.Drawing.Size(20, 20);
            this.pbout11.TabIndex = 174;
            this.pbout11.TabStop = false;
            // 
            // pbout15
            // 
            this.pbout15.Location = new System.Drawing.Point(164, 84);
            this.pbout15.Name = "pbout15";
            this.pbout15.Size = new System.Drawing.Size(20, 20);
            this.pbout15.TabIndex = 170;
            this.pbout15.TabStop = false;
            // 
            // pbout5
            // 
            this.pbout5.Location = new System.Drawing.Point(112, 39);
            this.pbout5.Name = "pbout5";
            this.pbout5.Size = new System.Drawing.Size(20, 20);
            this.pbout5.TabIndex = 165;
            this.pbout5.TabStop = false;
            // 
            // pbout9
            // 
            this.pbout9.Location = new System.Drawing.Point(6, 84);
            this.pbout9.Name = "pbout9";
            this.pbout9.Size = new System.Drawing.Size(20, 20);
            this.pbout9.TabIndex = 176;
            this.pbout9.TabStop = false;
            // 
            // pbout14
            // 
            this.pbout14.Location = new System.Drawing.Point(138, 84);
            this.pbout14.Name = "pbout14";
            this.pbout14.Size = new System.Drawing.Size(20, 20);
            this.pbout14.TabIndex = 171;
            this.pbout14.TabStop = false;
            // 
            // pbout1
            // 
            this.pbout1.Location = new System.Drawing.Point(6, 39);
            this.pbout1.Name = "pbout1";
            this.pbout1.Size = new System.Drawing.Size(20, 20);
            this.pbout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pbout1.TabIndex = 161;
            this.pbout1.TabStop = false;
            // 
            // pbout2
            // 
            this.pbout2.Location = new System.Drawing.Point(32, 39);
            this.pbout2.Name = "pbout2";
            this.pbout2.Size = new System.Drawing.Size(20, 20);
            this.pbout2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pbout2.TabIndex = 162;
            this.pbout2.TabStop = false;
            // 
            // Label4
            // 
            this.Label4.AutoSize = true;
            this.Label4.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label4.Location = new System.Drawing.Point(34, 17);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(18, 19);
            this.Label4.TabIndex = 180;
            this.Label4.Text = "1";
            // 
            // Label5
            // 
            this.Label5.AutoSize = true;
            this.Label5.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label5.Location = new System.Drawing.Point(62, 17);
            this.Label5.Name = "Label5";
            this.Label5.Size = new System.Drawing.Size(18, 19);
            this.Label5.TabIndex = 181;
            this.Label5.Text = "2";
            // 
            // Label6
            // 
            this.Label6.AutoSize = true;
            this.Label6.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label6.Location = new System.Drawing.Point(88, 17);
            this.Label6.Name = "Label6";
            this.Label6.Size = new System.Drawing.Size(18, 19);
            this.Label6.TabIndex = 182;
            this.Label6.Text = "3";
            // 
            // Label7
            // 
            this.Label7.AutoSize = true;
            this.Label7.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label7.Location = new System.Drawing.Point(114, 17);
            this.Label7.Name = "Label7";
            this.Label7.Size = new System.Drawing.Size(18, 19);
            this.Label7.TabIndex = 183;
            this.Label7.Text = "4";
            // 
            // Label8
            // 
            this.Label8.AutoSize = true;
            this.Label8.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label8.Location = new System.Drawing.Point(140, 17);
            this.Label8.Name = "Label8";
            this.Label8.Size = new System.Drawing.Size(18, 19);
            this.Label8.TabIndex = 184;
            this.Label8.Text = "5";
            // 
            // Label9
            // 
            this.Label9.AutoSize = true;
            this.Label9.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label9.Location = new System.Drawing.Point(166, 17);
            this.Label9.Name = "Label9";
            this.Label9.Size = new System.Drawing.Size(18, 19);
            this.Label9.TabIndex = 185;
            this.Label9.Text = "6";
            // 
            // Label10
            // 
            this.Label10.AutoSize = true;
            this.Label10.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label10.Location = new System.Drawing.Point(191, 17);
            this.Label10.Name = "Label10";
            this.Label10.Size = new System.Drawing.Size(18, 19);
            this.Label10.TabIndex = 186;
            this.Label10.Text = "7";
            // 
            // Label11
            // 
            this.Label11.AutoSize = true;
            this.Label11.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label11.Location = new System.Drawing.Point(8, 62);
            this.Label11.Name = "Label11";
            this.Label11.Size = new System.Drawing.Size(18, 19);
            this.Label11.TabIndex = 187;
            this.Label11.Text = "8";
            // 
            // Label12
            // 
            this.Label12.AutoSize = true;
            this.Label12.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label12.Location = new System.Drawing.Point(34, 62);
            this.Label12.Name = "Label12";
            this.Label12.Size = new System.Drawing.Size(18, 19);
            this.Label12.TabIndex = 188;
            this.Label12.Text = "9";
            // 
            // Label13
            // 
            this.Label13.AutoSize = true;
            this.Label13.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label13.Location = new System.Drawing.Point(58, 62);
            this.Label13.Name = "Label13";
            this.Label13.Size = new System.Drawing.Size(22, 19);
            this.Label13.TabIndex = 189;
            this.Label13.Text = "A";
            // 
            // Label14
            // 
            this.Label14.AutoSize = true;
            this.Label14.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label14.Location = new System.Drawing.Point(85, 62);
            this.Label14.Name = "Label14";
            this.Label14.Size = new System.Drawing.Size(21, 19);
            this.Label14.TabIndex = 190;
            this.Label14.Text = "B";
            // 
            // Label15
            // 
            this.Label15.AutoSize = true;
            this.Label15.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label15.Location = new System.Drawing.Point(111, 62);
            this.Label15.Name = "Label15";
            this.Label15.Size = new System.Drawing.Size(21, 19);
            this.Label15.TabIndex = 191;
            this.Label15.Text = "C";
            // 
            // Label16
            // 
            this.Label16.AutoSize = true;
            this.Label16.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label16.Location = new System.Drawing.Point(136, 62);
            this.Label16.Name = "Label16";
            this.Label16.Size = new System.Drawing.Size(22, 19);
            this.Label16.TabIndex = 192;
            this.Label16.Text = "D";
            // 
            // Label17
            // 
            this.Label17.AutoSize = true;
            this.Label17.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label17.Location = new System.Drawing.Point(164, 62);
            this.Label17.Name = "Label17";
            this.Label17.Size = new System.Drawing.Size(20, 19);
            this.Label17.TabIndex = 193;
            this.Label17.Text = "E";
            // 
            // Label18
            // 
            this.Label18.AutoSize = true;
            this.Label18.Font = new System.Drawing.Font("PMingLiU", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.Label18.Location = new System.Drawing.Point(190, 62);
            this.Label18.Name = "Label18";
            this.Label18.Size = new System.Drawing.Size(19, 19);
            this.Label18.TabIndex = 194;
            this.Label18.Text = "F";
            // 
            // pbout8
            // 
            this.pbout8.Location = new System.Drawing.Point(189, 39);
            this.pbout8.Name = "pbout8";
            this.pbout8.Size = new System.Drawing.Size(20, 20);
            this.pbout8.TabIndex = 168;
            this.pbout8.TabStop = false;
            // 
            // pbout12
            // 
            this.pbout12.Location = new System.Drawing.Point(86, 84);
            this.pbout12.Name = "pbout12";
            this.pbout12.Size = new System.Drawing.Size(20, 20);
            this.pbout12.TabIndex = 173;
            this.pbout12.TabStop = false;
            // 
            // pbout10
            // 
            this.pbout10.Location = new System.Drawing.Point(32, 84);
            this.pbout10.Name = "pbout10";
            this.pbout10.Size = new System.Drawing.Size(20, 20);
            this.pbout10.TabIndex = 175;
            this.pbout10.TabStop = false;
            // 
            // tabPage2
            // 
            this.tabPage2.Controls.Add(this.gbxDa1);
            this.tabPage2.Controls.Add(this.gbxDa0);
            this.tabPage2.Location = new System.Drawing.Point(4, 21);
            this.tabPage2.Name = "tabPage2";
            this.tabPage2.Padding = new System.Windows.Forms.Padding(3);
            this.tabPage2.Size = new System.Drawing.Size(404, 272);
            this.tabPage2.TabIndex = 1;
            this.tabPage2.Text = "D/A";
            this.tabPage2.UseVisualStyleBackColor = true;
            // 
            // tabPage3
            // 
            this.tabPage3.Controls.Add(this.GroupBox2);
            this.tabPage3.Controls.Add(this.pbGB);
            this.tabPage3.Location = new System.Drawing.Point(4, 21);
            this.tabPage3.Name = "tabPage3";
            this.tabPage3.Size = new System.Drawing.Size(404, 272);
            this.tabPage3.TabIndex = 2;
            this.tabPage3.Text = "A/D";
            this.tabPage3.UseVisualStyleBackColor = true;
            // 
            // GroupBox2
            // 
            this.GroupBox2.Controls.Add(this.cbxSelCh2);
            this.GroupBox2.Controls.Add(this.cbxSelCh1);
            this.GroupBox2.Controls.Add(this.label53);
            this.GroupBox2.Controls.Add(this.label54);
            this.GroupBox2.Controls.Add(this.label55);
            this.GroupBox2.Controls.Add(this.label56);
            this.GroupBox2.Controls.Add(this.tbxADC0);
            this.GroupBox2.Controls.Add(this.tbxADC1);
            this.GroupBox2.Location = new System.Drawing.Point(3, 112);
            this.GroupBox2.Name = "GroupBox2";
            this.GroupBox2.Size = new System.Drawing.Size(397, 77);
            this.GroupBox2.TabIndex = 9;
            this.GroupBox2.TabStop = false;
            this.GroupBox2.Text = "A/D Chanel Value";
            // 
            // cbxSelCh2
            // 
            this.cbxSelCh2.FormattingEnabled = true;
            this.cbxSelCh2.Location = new System.Drawing.Point(86, 44);
            this.cbxSelCh2.Name = "cbxSelCh2";
            this.cbxSelCh2.Size = new System.Drawing.Size(38, 20);
            this.cbxSelCh2.TabIndex = 10;
            // 
            // cbxSelCh1
            // 
            this.cbxSelCh1.FormattingEnabled = true;
            this.cbxSelCh1.Location = new System.Drawing.Point(86, 18);
            this.cbxSelCh1.Name = "cbxSelCh1";
            this.cbxSelCh1.Size = new System.Drawing.Size(38, 20);
            this.cbxSelCh1.TabIndex = 9;
            // 
            // label53
            // 
            this.label53.AutoSize = true;
            this.label53.ForeColor = System.Drawing.Color.Blue;
            this.label53.Location = new System.Drawing.Point(217, 49);
            this.label53.Name = "label53";
            this.label53.Size = new System.Drawing.Size(65, 12);
            this.label53.TabIndex = 8;
            this.label53.Text = "__________";
            // 
            // label54
            // 
            this.label54.AutoSize = true;
            this.label54.ForeColor = System.Drawing.Color.Red;
            this.label54.Location = new System.Drawing.Point(217, 21);
            this.label54.Name = "label54";
            this.label54.Size = new System.Drawing.Size(65, 12);
            this.label54.TabIndex = 7;
            this.label54.Text = "__________";
            // 
            // label55
            // 
            this.label55.AutoSize = true;
            this.label55.Location = new System.Drawing.Point(22, 21);
            this.label55.Name = "label55";
            this.label55.Size = new System.Drawing.Size(66, 12);
            this.label55.TabIndex = 4;
            this.label55.Text = "AD Channel ";
            // 
            // label56
            // 
            this.label56.AutoSize = true;
            this.label56.Location = new System.Drawing.Point(22, 49);
            this.label56.Name = "label56";
            this.label56.Size = new System.Drawing.Size(63, 12);
            this.label56.TabIndex = 6;
            this.label56.Text = "AD Channel";
            // 
            // tbxADC0
            // 
            this.tbxADC0.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.tbxADC0.Location = new System.Drawing.Point(149, 18);
            this.tbxADC0.Name = "tbxADC0";
            this.tbxADC0.Size = new System.Drawing.Size(62, 22);
            this.tbxADC0.TabIndex = 1;
            // 
            // tbxADC1
            // 
            this.tbxADC1.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.tbxADC1.Location = new System.Drawing.Point(149, 46);
            this.tbxADC1.Name = "tbxADC1";
            this.tbxADC1.Size = new System.Drawing.Size(62, 22);
            this.tbxADC1.TabIndex = 5;
            // 
            // pbGB
            // 
            this.pbGB.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolTip;
            this.pbGB.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(192)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))));
            this.pbGB.Location = new System.Drawing.Point(2, 6);
            this.pbGB.Name = "pbGB";
            this.pbGB.Size = new System.Drawing.Size(400, 100);
            this.pbGB.TabIndex = 8;
            this.pbGB.TabStop = false;
            // 
            // Label41
            // 
            this.Label41.AutoSize = true;
            this.Label41.Location = new System.Drawing.Point(326, 66);
            this.Label41.Name = "Label41";
            this.Label41.Size = new System.Drawing.Size(17, 12);
            this.Label41.TabIndex = 8;
            this.Label41.Text = "10";
            // 
            // Label42
            // 
            this.Label42.AutoSize = true;
            this.Label42.Location = new System.Drawing.Point(159, 66);
            this.Label42.Name = "Label42";
            this.Label42.Size = new System.Drawing.Size(21, 12);
            this.Label42.TabIndex = 7;
            this.Label42.Text = "-10";
            // 
            // Label38
            // 
            this.Label38.AutoSize = true;
            this.Label38.Location = new System.Drawing.Point(131, 38);
            this.Label38.Name = "Label38";
            this.Label38.Size = new System.Drawing.Size(21, 12);
            this.Label38.TabIndex = 5;
            this.Label38.Text = "(V)";
            // 
            // Label40
            // 
            this.Label40.AutoSize = true;
            this.Label40.Location = new System.Drawing.Point(326, 69);
            this.Label40.Name = "Label40";
            this.Label40.Size = new System.Drawing.Size(17, 12);
            this.Label40.TabIndex = 6;
            this.Label40.Text = "10";
            // 
            // Label39
            // 
            this.Label39.AutoSize = true;
            this.Label39.Location = new System.Drawing.Point(159, 69);
            this.Label39.Name = "Label39";
            this.Label39.Size = new System.Drawing.Size(21, 12);
            this.Label39.TabIndex = 5;
            this.Label39.Text = "-10";
            // 
            // label43
            // 
            this.label43.AutoSize = true;
            this.label43.Location = new System.Drawing.Point(131, 39);
            this.label43.Name = "label43";
            this.label43.Size = new System.Drawing.Size(21, 12);
            this.label43.TabIndex = 4;
            this.label43.Text = "(V)";
            // 
            // gbxDa1
            // 
            this.gbxDa1.Controls.Add(this.label45);
            this.gbxDa1.Controls.Add(this.label46);
            this.gbxDa1.Controls.Add(this.label47);
            this.gbxDa1.Controls.Add(this.tbrDa1);
            this.gbxDa1.Controls.Add(this.label48);
            this.gbxDa1.Controls.Add(this.tbxDa1);
            this.gbxDa1.Location = new System.Drawing.Point(5, 112);
            this.gbxDa1.Name = "gbxDa1";
            this.gbxDa1.Size = new System.Drawing.Size(396, 88);
            this.gbxDa1.TabIndex = 7;
            this.gbxDa1.TabStop = false;
            this.gbxDa1.Text = "Channel 1";
            // 
            // label45
            // 
            this.label45.AutoSize = true;
            this.label45.Location = new System.Drawing.Point(326, 66);
            this.label45.Name = "label45";
            this.label45.Size = new System.Drawing.Size(17, 12);
            this.label45.TabIndex = 8;
            this.label45.Text = "10";
            // 
            // label46
            // 
            this.label46.AutoSize = true;
            this.label46.Location = new System.Drawing.Point(159, 66);
            this.label46.Name = "label46";
            this.label46.Size = new System.Drawing.Size(21, 12);
            this.label46.TabIndex = 7;
            this.label46.Text = "-10";
            // 
            // label47
            // 
            this.label47.AutoSize = true;
            this.label47.Location = new System.Drawing.Point(131, 38);
            this.label47.Name = "label47";
            this.label47.Size = new System.Drawing.Size(21, 12);
            this.label47.TabIndex = 5;
            this.label47.Text = "(V)";
            // 
            // tbrDa1
            // 
            this.tbrDa1.Location = new System.Drawing.Point(158, 35);
            this.tbrDa1.Name = "tbrDa1";
            this.tbrDa1.Size = new System.Drawing.Size(185, 42);
            this.tbrDa1.TabIndex = 4;
            this.tbrDa1.Scroll += new System.EventHandler(this.tbrDa1_Scroll);
            // 
            // label48
            // 
            this.label48.AutoSize = true;
            this.label48.Font = new System.Drawing.Font("PMingLiU", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.label48.Location = new System.Drawing.Point(18, 35);
            this.label48.Name = "label48";
            this.label48.Size = new System.Drawing.Size(30, 16);
            this.label48.TabIndex = 1;
            this.label48.Text = "DA";
            this.ToolTip1.SetToolTip(this.label48, "Con3.pin18 with Con3.pin36");
            // 
            // tbxDa1
            // 
            this.tbxDa1.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))));
            this.tbxDa1.Location = new System.Drawing.Point(65, 35);
            this.tbxDa1.Name = "tbxDa1";
            this.tbxDa1.Size = new System.Drawing.Size(60, 22);
            this.tbxDa1.TabIndex = 3;
            this.tbxDa1.Text = "0";
            this.tbxDa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            this.tbxDa1.TextChanged += new System.EventHandler(this.tbxDa1_TextChanged);
            // 
            // gbxDa0
            // 
            this.gbxDa0.Controls.Add(this.label49);
            this.gbxDa0.Controls.Add(this.label50);
            this.gbxDa0.Controls.Add(this.label51);
            this.gbxDa0.Controls.Add(this.tbrDa0);
            this.gbxDa0.Controls.Add(this.tbxDa0);
            this.gbxDa0.Controls.Add(this.label52);
            this.gbxDa0.Location = new System.Drawing.Point(5, 18);
            this.gbxDa0.Name = "gbxDa0";
            this.gbxDa0.Size = new System.Drawing.Size(396, 88);
            this.gbxDa0.TabIndex = 6;
            this.gbxDa0.TabStop = false;
            this.gbxDa0.Text = "Channel 0";
            // 
            // label49
            // 
            this.label49.AutoSize = true;
            this.label49.Location = new System.Drawing.Point(326, 69);
            this.label49.Name = "label49";
            this.label49.Size = new System.Drawing.Size(17, 12);
            this.label49.TabIndex = 6;
            this.label49.Text = "10";
            // 
            // label50
            // 
            this.label50.AutoSize = true;
            this.label50.Location = new System.Drawing.Point(159, 69);
            this.label50.Name = "label50";
            this.label50.Size = new System.Drawing.Size(21, 12);
            this.label50.TabIndex = 5;
            this.label50.Text = "-10";
            // 
            // label51
            // 
            this.label51.AutoSize = true;
            this.label51.Location = new System.Drawing.Point(131, 39);
            this.label51.Name = "label51";
            this.label51.Size = new System.Drawing.Size(21, 12);
            this.label51.TabIndex = 4;
            this.label51.Text = "(V)";
            // 
            // tbrDa0
            // 
            this.tbrDa0.Location = new System.Drawing.Point(158, 35);
            this.tbrDa0.Name = "tbrDa0";
            this.tbrDa0.Size = new System.Drawing.Size(185, 42);
            this.tbrDa0.TabIndex = 3;
            this.tbrDa0.Scroll += new System.EventHandler(this.tbrDa0_Scroll);
            // 
            // tbxDa0
            // 
            this.tbxDa0.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))));
            this.tbxDa0.Location = new System.Drawing.Point(65, 35);
            this.tbxDa0.Name = "tbxDa0";
            this.tbxDa0.Size = new System.Drawing.Size(60, 22);
            this.tbxDa0.TabIndex = 2;
            this.tbxDa0.Text = "0";
            this.tbxDa0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            this.tbxDa0.TextChanged += new System.EventHandler(this.tbxDa0_TextChanged);
            // 
            // label52
            // 
            this.label52.AutoSize = true;
            this.label52.Font = new System.Drawing.Font("PMingLiU", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.label52.Location = new System.Drawing.Point(18, 35);
            this.label52.Name = "label52";
            this.label52.Size = new System.Drawing.Size(30, 16);
            this.label52.TabIndex = 0;
            this.label52.Text = "DA";
            this.ToolTip1.SetToolTip(this.label52, "Con3.pin18 with Con3.pin17");
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(416, 333);
            this.Controls.Add(this.tabControl1);
            this.Controls.Add(this.btnExit);
            this.Controls.Add(this.btnActive);
            this.Controls.Add(this.nudActive);
            this.Controls.Add(this.tbxTotal);
            this.Controls.Add(this.label36);
            this.Controls.Add(this.label35);
            this.Name = "Form1";
            this.Text = "Diag";
            this.Load += new System.EventHandler(this.Form1_Load);
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form1_FormClosed);
            ((System.ComponentModel.ISupportInitialize)(this.nudActive)).EndInit();
            this.tabControl1.ResumeLayout(false);
            this.tabPage1.ResumeLayout(false);
            this.GroupBox1.ResumeLayout(false);
            this.GroupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbRed)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbGray)).EndInit();
            this.gbxInput.ResumeLayout(false);
            this.gbxInput.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbin1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin4)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin5)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin7)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin8)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin9)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin10)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin11)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin12)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin13)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin14)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin16)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbin15)).EndInit();
            this.gbxOutput.ResumeLayout(false);
            this.gbxOutput.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbout7)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout16)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout4)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout13)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout11)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout15)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout5)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout9)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout14)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout8)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout12)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbout10)).EndInit();
            this.tabPage2.ResumeLayout(false);
            this.tabPage3.ResumeLayout(false);
            this.GroupBox2.ResumeLayout(false);
            this.GroupBox2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbGB)).EndInit();
            this.gbxDa1.ResumeLayout(false);
            this.gbxDa1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.tbrDa1)).EndInit();
            this.gbxDa0.ResumeLayout(false);
            this.gbxDa0.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.tbrDa0)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

		}
		#endregion
	}
}
