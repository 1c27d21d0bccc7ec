/*
 * Runs a two-channel external-trigger scan on a P1602 board and shows the result. On load it
 * initializes the driver and fills the board, channel and trigger-mode pickers. Each Active click
 * validates the board, activates it and then loops, as long as the button reads STOP: it clears
 * wV0 and wV1, builds a two-entry scan table tied to those buffers, starts a 500-sample scan,
 * waits for its status, then plots both buffers and lists their raw values. The button text serves
 * as the run flag, and nested clicks handled during Application.DoEvents change it. Exit and
 * closing the window both call DriverClose.
 */
using System;
using System.Windows.Forms;
using System.ComponentModel;
using System.Threading;
using System.Drawing;
using P1602_Ns;

namespace MagicScan
{
    public class Form1 : System.Windows.Forms.Form
    {
	    #region Windows Form Designer generated code
	    public Form1()
	    {
		    InitializeComponent();
	    }

	
	    //Form 覆寫 Dispose 以清除元件清單。
	    protected override void Dispose(bool disposing)
	    {
		    if (disposing)
		    {
			    if (!(components == null))
			    {
				    components.Dispose();
			    }
		    }
		    base.Dispose(disposing);
	    }
	
	    //為 Windows Form 設計工具的必要項
	    private System.ComponentModel.IContainer components;
	
	    internal System.Windows.Forms.Button btnExit;
	    internal System.Windows.Forms.Button btnActive;
	    internal System.Windows.Forms.ComboBox cbxScanCH2;
	    internal System.Windows.Forms.ComboBox cbxScanCH1;
	    internal System.Windows.Forms.Label Label1;
	    internal System.Windows.Forms.Label Label5;
	    internal System.Windows.Forms.GroupBox GroupBox3;
	    internal System.Windows.Forms.Label Label4;
	    internal System.Windows.Forms.PictureBox pbGB;
	    internal System.Windows.Forms.ListBox lbxData;
	    internal System.Windows.Forms.GroupBox GroupBox2;
	    internal System.Windows.Forms.NumericUpDown nudActive;
	    internal System.Windows.Forms.GroupBox GroupBox1;
	    internal System.Windows.Forms.TextBox tbxTotal;
	    internal System.Windows.Forms.Label Label2;
        internal System.Windows.Forms.ComboBox cbxTriMode;
        internal System.Windows.Forms.Label lblSam;

	    //注意: 以下為 Windows Form 設計工具的必要程序
	    //它可以使用 Windows Form 設計工具進行修改。
	    //請不要使用程式碼編輯器進行修改。
	    [System.Diagnostics.DebuggerStepThrough()]private void InitializeComponent()
	    {
            this.btnExit = new System.Windows.Forms.Button();
            this.btnActive = new System.Windows.Forms.Button();
            this.cbxScanCH2 = new System.Windows.Forms.ComboBox();
            this.cbxScanCH1 = new System.Windows.Forms.ComboBox();
            this.Label1 = new System.Windows.Forms.Label();
            this.Label5 = new System.Windows.Forms.Label();
            this.GroupBox3 = new System.Windows.Forms.GroupBox();
            this.Label4 = new System.Windows.Forms.Label();
            this.pbGB = new System.Windows.Forms.PictureBox();
            this.lbxData = new System.Windows.Forms.ListBox();
            this.GroupBox2 = new System.Windows.Forms.GroupBox();
            this.nudActive = new System.Windows.Forms.NumericUpDown();
            this.GroupBox1 = new System.Windows.Forms.GroupBox();
            this.cbxTriMode = new System.Windows.Forms.ComboBox();
            this.lblSam = new System.Windows.Forms.Label();
            this.tbxTotal = new System.Windows.Forms.TextBox();
            this.Label2 = new System.Windows.Forms.Label();
            this.GroupBox3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbGB)).BeginInit();
            this.GroupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudActive)).BeginInit();
            this.GroupBox1.SuspendLayout();
            this.SuspendLayout();
            // 
            // btnExit
            // 
            this.btnExit.Location = new System.Drawing.Point(285, 295);
            this.btnExit.Name = "btnExit";
            this.btnExit.Size = new System.Drawing.Size(127, 34);
            this.btnExit.TabIndex = 14;
            this.btnExit.Text = "EXIT";
            this.btnExit.UseVisualStyleBackColor = true;
            this.btnExit.Click += new System.EventHandler(this.btnExit_Click);
            // 
            // btnActive
            // 
            this.btnActive.Location = new System.Drawing.Point(283, 251);
            this.btnActive.Name = "btnActive";
            this.btnActive.Size = new System.Drawing.Size(129, 38);
            this.btnActive.TabIndex = 11;
            this.btnActive.Text = "Active";
            this.btnActive.UseVisualStyleBackColor = true;
            this.btnActive.Click += new System.EventHandler(this.btnActive_Click);
            // 
            // cbxScanCH2
            // 
            this.cbxScanCH2.BackColor = System.Drawing.Color.Blue;
            this.cbxScanCH2.FormattingEnabled = true;
            this.cbxScanCH2.Location = new System.Drawing.Point(6, 47);
            this.cbxScanCH2.Name = "cbxScanCH2";
            this.cbxScanCH2.Size = new System.Drawing.Size(79, 20);
            this.cbxScanCH2.TabIndex = 29;
            // 
            // cbxScanCH1
            // 
            this.cbxScanCH1.BackColor = System.Drawing.Color.Red;
            this.cbxScanCH1.FormattingEnabled = true;
            this.cbxScanCH1.Location = new System.Drawing.Point(6, 21);
            this.cbxScanCH1.Name = "cbxScanCH1";
            this.cbxScanCH1.Size = new System.Drawing.Size(79, 20);
            this.cbxScanCH1.TabIndex = 28;
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Location = new System.Drawing.Point(4, 18);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(32, 12);
            this.Label1.TabIndex = 0;
            this.Label1.Text = "Total ";
            // 
            // Label5
            // 
            this.Label5.AutoSize = true;
            this.Label5.ForeColor = System.Drawing.Color.Blue;
            this.Label5.Location = new System.Drawing.Point(83, 47);
            this.Label5.Name = "Label5";
            this.Label5.Size = new System.Drawing.Size(38, 12);
            this.Label5.TabIndex = 27;
            this.Label5.Text = " _____";
            // 
            // GroupBox3
            // 
            this.GroupBox3.Controls.Add(this.cbxScanCH2);
            this.GroupBox3.Controls.Add(this.cbxScanCH1);
            this.GroupBox3.Controls.Add(this.Label5);
            this.GroupBox3.Controls.Add(this.Label4);
            this.GroupBox3.Location = new System.Drawing.Point(285, 168);
            this.GroupBox3.Name = "GroupBox3";
            this.GroupBox3.Size = new System.Drawing.Size(127, 77);
            this.GroupBox3.TabIndex = 32;
            this.GroupBox3.TabStop = false;
            this.GroupBox3.Text = "Scan Channel";
            // 
            // Label4
            // 
            this.Label4.AutoSize = true;
            this.Label4.ForeColor = System.Drawing.Color.Red;
            this.Label4.Location = new System.Drawing.Point(83, 21);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(38, 12);
            this.Label4.TabIndex = 26;
            this.Label4.Text = " _____";
            // 
            // pbGB
            // 
            this.pbGB.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(192)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))));
            this.pbGB.Location = new System.Drawing.Point(12, 62);
            this.pbGB.Name = "pbGB";
            this.pbGB.Size = new System.Drawing.Size(400, 100);
            this.pbGB.TabIndex = 27;
            this.pbGB.TabStop = false;
            // 
            // lbxData
            // 
            this.lbxData.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.lbxData.FormattingEnabled = true;
            this.lbxData.ItemHeight = 12;
            this.lbxData.Location = new System.Drawing.Point(6, 17);
            this.lbxData.Name = "lbxData";
            this.lbxData.Size = new System.Drawing.Size(249, 136);
            this.lbxData.TabIndex = 0;
            // 
            // GroupBox2
            // 
            this.GroupBox2.Controls.Add(this.lbxData);
            this.GroupBox2.Location = new System.Drawing.Point(12, 168);
            this.GroupBox2.Name = "GroupBox2";
            this.GroupBox2.Size = new System.Drawing.Size(267, 161);
            this.GroupBox2.TabIndex = 31;
            this.GroupBox2.TabStop = false;
            this.GroupBox2.Text = "Data Log";
            // 
            // nudActive
            // 
            this.nudActive.BackColor = System.Drawing.Color.Teal;
            this.nudActive.Location = new System.Drawing.Point(143, 15);
            this.nudActive.Name = "nudActive";
            this.nudActive.Size = new System.Drawing.Size(67, 22);
            this.nudActive.TabIndex = 3;
            // 
            // GroupBox1
            // 
            this.GroupBox1.Controls.Add(this.cbxTriMode);
            this.GroupBox1.Controls.Add(this.lblSam);
            this.GroupBox1.Controls.Add(this.nudActive);
            this.GroupBox1.Controls.Add(this.tbxTotal);
            this.GroupBox1.Controls.Add(this.Label2);
            this.GroupBox1.Controls.Add(this.Label1);
            this.GroupBox1.Location = new System.Drawing.Point(12, 12);
            this.GroupBox1.Name = "GroupBox1";
            this.GroupBox1.Size = new System.Drawing.Size(400, 44);
            this.GroupBox1.TabIndex = 28;
            this.GroupBox1.TabStop = false;
            this.GroupBox1.Text = "Board Information";
            // 
            // cbxTriMode
            // 
            this.cbxTriMode.BackColor = System.Drawing.Color.Teal;
            this.cbxTriMode.FormattingEnabled = true;
            this.cbxTriMode.Items.AddRange(new object[] {
            "0:Post-trigger",
            "1:Pre-trigger",
            "2:Mid-trigger"});
            this.cbxTriMode.Location = new System.Drawing.Point(292, 15);
            this.cbxTriMode.Name = "cbxTriMode";
            this.cbxTriMode.Size = new System.Drawing.Size(99, 20);
            this.cbxTriMode.TabIndex = 23;
            // 
            // lblSam
            // 
            this.lblSam.AutoSize = true;
            this.lblSam.Location = new System.Drawing.Point(216, 18);
            this.lblSam.Name = "lblSam";
            this.lblSam.Size = new System.Drawing.Size(70, 12);
            this.lblSam.TabIndex = 22;
            this.lblSam.Text = "Trigger Mode";
            // 
            // tbxTotal
            // 
            this.tbxTotal.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.tbxTotal.Location = new System.Drawing.Point(32, 15);
            this.tbxTotal.Name = "tbxTotal";
            this.tbxTotal.Size = new System.Drawing.Size(64, 22);
            this.tbxTotal.TabIndex = 2;
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Location = new System.Drawing.Point(102, 18);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(35, 12);
            this.Label2.TabIndex = 1;
            this.Label2.Text = "Active";
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(421, 332);
            this.Controls.Add(this.GroupBox3);
            this.Controls.Add(this.pbGB);
            this.Controls.Add(this.GroupBox2);
            this.Controls.Add(this.GroupBox1);
            this.Controls.Add(this.btnExit);
            this.Controls.Add(this.btnActive);
            this.Name = "Form1";
            this.Text = "External Trigger";
            this.Load += new System.EventHandler(this.Form1_Load);
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form1_FormClosed);
            this.GroupBox3.ResumeLayout(false);
            this.GroupBox3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbGB)).EndInit();
            this.GroupBox2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.nudActive)).EndInit();
            this.GroupBox1.ResumeLayout(false);
            this.GroupBox1.PerformLayout();
            this.ResumeLayout(false);

	    }
	    #endregion

        /// <summary>
        /// Samples per channel, the length of both buffers. The hard-coded 499 loop bounds must
        /// change together with this value.
        /// </summary>
        private const ushort wData = 500;
	    /// <summary>
	    /// One buffer per scan channel. Each is zeroed before every scan, handed to SaveScan by its
	    /// first element, and read after the status wait.
	    /// </summary>
	    private ushort[] wV0 = new ushort[wData];
	    private ushort[] wV1 = new ushort[wData];
	    private ushort wInitialCode;
	    private ushort wTotalBoard;
	    private ushort ii;
	    private ushort RetValue;
	    /// <summary>
	    /// wPriority is never assigned, so every start call receives 0.
	    /// </summary>
	    private ushort wPriority;
	    private UInt16 wSampleRateDiv = 40;
	
	    private void btnActive_Click(object sender, System.EventArgs e)
	    {
		    if (nudActive.Value > System.Convert.ToInt16(tbxTotal.Text) || nudActive.Value < 0)   //檢查設定值是否超出範圍
		    {
                System.Windows.Forms.MessageBox.Show("Invalid board number, Pls retry!!", "Error!!");
                return;
		    }
		    // This runs before the text check, so a STOP click also re-validates and re-activates
		    // the board before it flips the text and returns.
		    uint RetCode = P1602.ActiveBoard(Convert.ToUInt16(nudActive.Value));
		    if (RetCode != 0)
		    {
				System.Windows.Forms.MessageBox.Show("Fail to active the board!!");
                return;
		    }						
            if (btnActive.Text == "Active")
		    {
			    btnActive.Text = "STOP";
		    }
		    else
		    {
			    btnActive.Text = "Active";
                return;

		    }
		
		    // Scans repeat while the button reads STOP. A second click is handled inside the
		    // DoEvents calls below. That nested call flips the text back to Active and returns,
		    // which ends this loop, as Exit or closing the window there does.
		    do
		    {
		    UInt16 wStatus = 0;
		
		    ii = 0;
		    while (ii <= 499)
		    {
			    wV0[ii] = 0;
			    wV1[ii] = 0;
			    ii++;
		    }

		    lbxData.Items.Clear();
	
		    // Return codes are summed, so a single nonzero result makes RetValue nonzero. Channel
		    // 1 is saved as entry 0 with wV0 and channel 2 as entry 1 with wV1.
		    RetValue = P1602.ClearScan();									//清除掃描表
		    RetValue += P1602.AddToScan((ushort)cbxScanCH1.SelectedIndex, 0, 1, 0, 0, 0);		//加入掃描通道1設定
		    RetValue += P1602.SaveScan(0, out wV0[0]);
		    RetValue += P1602.AddToScan((ushort)cbxScanCH2.SelectedIndex, 0, 1, 0, 0, 0);		//加入掃描通道2設定
		    RetValue += P1602.SaveScan(1, out wV1[0]);
	
		    if ((RetValue != 0))
		    {
			    System.Windows.Forms.MessageBox.Show("The Return Error Code = " + RetValue);
			    btnActive.Text = "Active";
			    return;
		    }

		    //Start Analog input scan
		    if (cbxTriMode.SelectedIndex == 0)
		    {
			    // Index 0 is post-trigger and 1 is pre-trigger. Any other index, including -1 when
			    // nothing is selected, takes the mid-trigger branch with wData/2U = 250.
			    RetValue = P1602.StartScanPostTrg(wSampleRateDiv, wData, wPriority); 
		    }
		    else if(cbxTriMode.SelectedIndex == 1)
		    {
			    RetValue = P1602.StartScanPreTrg(wSampleRateDiv, wData, wPriority); 
		    }
		    else
		    {
			    RetValue = P1602.StartScanMiddleTrg(wSampleRateDiv, wData, (ushort)(wData/2U), wPriority); 
		    }

		    uint dwCount;
		    uint dwRate;
		    // Polls every 10 ms. A status of 0 or 1 keeps waiting while the scan started. Anything
		    // higher ends the wait and is then matched against 2, 4 and 8.
		    do  //等待掃描結束！
		    {
			    // The return value of ReadScanStatus is ignored, and dwCount and dwRate are never
			    // used.
			    P1602.ReadScanStatus(out wStatus, out dwCount, out dwRate);
			    Thread.Sleep(10);
		    }while(wStatus <= 1 && RetValue == 0);

            // Once the wait loop ends, this branch is always taken, so StopMagicScan runs after
            // every scan. A status above 1 other than 2, 4 or 8, with RetValue 0, falls through
            // all checks and proceeds to plotting.
            if (wStatus > 1 || RetValue != 0)  //檢查掃描故障碼
		    {
			    P1602.StopMagicScan();
			    if (wStatus == 2)
			    {
				    System.Windows.Forms.MessageBox.Show("TimeOut 1");
				    btnActive.Text = "Active";
				    return;
			    }
    				
			    if (wStatus == 4)
			    {
				    System.Windows.Forms.MessageBox.Show("TimeOut 2");
				    btnActive.Text = "Active";
				    return;
			    }
    					
			    if (wStatus == 8)
			    {
				    System.Windows.Forms.MessageBox.Show("Overflow!!!!");
				    btnActive.Text = "Active";
				    return;
			    }
    				
			    if ((RetValue != 0))
			    {
				    System.Windows.Forms.MessageBox.Show("The Return Error Code = " + RetValue);
				    btnActive.Text = "Active";
				    return;
			    }
		    }

            Pen myPen = new Pen(Color.Red);
		    Graphics grfx = pbGB.CreateGraphics();
		    PointF PrePoint = new PointF();
		    PointF NowPoint = new PointF();
		    PointF PreSubPoint = new PointF();
		    PointF NowSubPoint = new PointF();
		
		    grfx.Clear(pbGB.BackColor);				//清除畫面顏色
            PrePoint.X = 0;
            // The raw word is read as signed, and its range is mapped onto the 100-pixel-high box.
            // For example, raw 0 gives y=50 (the midline), raw 32767 gives about 0 (the top), and
            // raw 32768 becomes -32768, which gives y=100 (the bottom).
            PrePoint.Y = (32768 - (short)wV0[0]) / 65536f * 100f;
		    PreSubPoint.X = 0;
            PreSubPoint.Y = (32768 - (short)wV1[0]) / 65536f * 100f;

            // 400 px / 500 samples = 0.8 px per sample, so sample 499 lands at x=399.2.
            float fOffset = (float)pbGB.Width / wData;	//計算 X 軸座標比例值
		
		    ushort i = 1;
		    while (i<= 499)
		    {
                NowPoint.X = i * fOffset;
                NowPoint.Y = (32768 - (short)wV0[i]) / 65536f * 100f;
                NowSubPoint.X = i * fOffset;
                NowSubPoint.Y = (32768 - (short)wV1[i]) / 65536f * 100f;

                grfx.DrawLine(myPen, PrePoint.X, PrePoint.Y, NowPoint.X, NowPoint.Y);
			    grfx.DrawLine(Pens.Blue, PreSubPoint.X, PreSubPoint.Y, NowSubPoint.X, NowSubPoint.Y);
			    // This marks the zero reading at y=50. It is redrawn on every pass, and the part
			    // past x=400 falls outside the box.
			    grfx.DrawLine(Pens.DarkBlue , 0 , 50 , 500, 50);
			    PrePoint = NowPoint;
			    PreSubPoint = NowSubPoint;
			    i += 1;

		    }
		    grfx.Dispose();
		    myPen.Dispose();
		    // Pending clicks run here, including a nested btnActive_Click that sets the text back
		    // to Active.
		    Application.DoEvents();

		    // Each row holds, for one sample index, the channel 1 number, the index and its raw
		    // value, then the same three items for channel 2, e.g. "0 5->1234 2 5->567".
		    for (i = 0;i<= 499;i++)			//把計算出來的值放進 list box裡面
		    {
				lbxData.Items.Add(Convert.ToString(cbxScanCH1.SelectedIndex)  + " " + i + "->" + wV0[i] +" "  + Convert.ToString(cbxScanCH2.SelectedIndex)  + " " + i + "->" + wV1[i]); 
		    }

		    Application.DoEvents();
		    } while (btnActive.Text == "STOP" && !IsDisposed);

        }
	
	    private void btnExit_Click(object sender, System.EventArgs e)
	    {
		    P1602.DriverClose();
		    System.Windows.Forms.Application.Exit();
		    this.Close();
	    }

	    // Closing the window by any route also releases the driver.
	    private void Form1_FormClosed(object sender, System.Windows.Forms.FormClosedEventArgs e)
	    {
		    P1602.DriverClose();
	    }
	
	    private void Form1_Load(object sender, System.EventArgs e)
	    {
		    // DriverInit returns a status code and sets wTotalBoard to the number of boards
		    // detected.
		    wInitialCode = P1602.DriverInit(out wTotalBoard);
		    if (wInitialCode != 0) 
		    {
				System.Windows.Forms.MessageBox.Show("Board Not Found in this system !!!");
                btnActive.Enabled = false;
				// The next statement overwrites this with wTotalBoard whatever the init result
				// was.
				tbxTotal.Text = "0";
		    }
		    //	偵測出總共有幾張board
		    tbxTotal.Text = System.Convert.ToString(wTotalBoard);
		
		    //設定要Active的board
		    nudActive.Maximum = wTotalBoard - 1;
		    nudActive.Minimum = 0;
		    //新增掃描通道設定值
		    for (short i = 0;i<= 31;i++)
		    {
			    cbxScanCH1.Items.Add("Channel " + i.ToString());
			    cbxScanCH2.Items.Add("Channel " + i.ToString());
		    }
            // The defaults are channel 0 for the red trace, channel 2 for the blue trace, and
            // post-trigger mode.
            cbxScanCH1.SelectedIndex = 0;
            cbxScanCH2.SelectedIndex = 2;	
            cbxTriMode.SelectedIndex = 0;
        }
}
}

namespace MagicScan
{
	static class Program
	{
		/// <summary>
		/// 應用程式的主要進入點。
		/// </summary>
		[STAThread]
		static void Main()
		{
			// This must run before any control is created, which happens in the Form1 constructor
			// on the next-but-one line.
			Application.EnableVisualStyles();
			Application.SetCompatibleTextRenderingDefault(false);
			Application.Run(new Form1());
		}
	}

}
