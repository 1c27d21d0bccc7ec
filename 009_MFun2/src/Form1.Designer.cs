namespace MFun2
{

    #region Windows Form Designer generated code

    partial class Form1
    {
        private System.ComponentModel.IContainer components;

        internal System.Windows.Forms.Button btnExit;
        internal System.Windows.Forms.GroupBox GroupBox1;
        internal System.Windows.Forms.Label Label2;
        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.NumericUpDown nudActive;
        internal System.Windows.Forms.TextBox tbxTotal;
        internal System.Windows.Forms.Button btnActive;
        /// <summary>
        /// No Interval is set, so it ticks at the Windows Forms default of 100 ms.
        /// </summary>
        private System.Windows.Forms.Timer timer1;
        internal System.Windows.Forms.GroupBox GroupBox2;
        /// <summary>
        /// The starting wiring hints are removed by the first tick's Clear.
        /// </summary>
        internal System.Windows.Forms.ListBox lbxData;
        /// <summary>
        /// Placed at the top and bottom edges of pbGB, where the most positive and most negative
        /// readings are drawn.
        /// </summary>
        internal System.Windows.Forms.Label lblYup;
        internal System.Windows.Forms.Label lblYDown;
        /// <summary>
        /// 500 by 100 pixels, matching one X step per sample and the 0-100 Y range.
        /// </summary>
        internal System.Windows.Forms.PictureBox pbGB;
        
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }


        // NOTE : The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.btnExit = new System.Windows.Forms.Button();
            this.GroupBox1 = new System.Windows.Forms.GroupBox();
            this.Label2 = new System.Windows.Forms.Label();
            this.Label1 = new System.Windows.Forms.Label();
            this.nudActive = new System.Windows.Forms.NumericUpDown();
            this.tbxTotal = new System.Windows.Forms.TextBox();
            this.btnActive = new System.Windows.Forms.Button();
            this.timer1 = new System.Windows.Forms.Timer(this.components);
            this.GroupBox2 = new System.Windows.Forms.GroupBox();
            this.lbxData = new System.Windows.Forms.ListBox();
            this.lblYup = new System.Windows.Forms.Label();
            this.lblYDown = new System.Windows.Forms.Label();
            this.pbGB = new System.Windows.Forms.PictureBox();
            this.GroupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudActive)).BeginInit();
            this.GroupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbGB)).BeginInit();
            this.SuspendLayout();
            // 
            // btnExit
            // 
            this.btnExit.Location = new System.Drawing.Point(433, 155);
            this.btnExit.Name = "btnExit";
            this.btnExit.Size = new System.Drawing.Size(94, 20);
            this.btnExit.TabIndex = 14;
            this.btnExit.Text = "EXIT";
            this.btnExit.UseVisualStyleBackColor = true;
            this.btnExit.Click += new System.EventHandler(this.btnExit_Click);
            // 
            // GroupBox1
            // 
            this.GroupBox1.Controls.Add(this.Label2);
            this.GroupBox1.Controls.Add(this.Label1);
            this.GroupBox1.Controls.Add(this.nudActive);
            this.GroupBox1.Controls.Add(this.tbxTotal);
            this.GroupBox1.Location = new System.Drawing.Point(12, 113);
            this.GroupBox1.Name = "GroupBox1";
            this.GroupBox1.Size = new System.Drawing.Size(415, 62);
            this.GroupBox1.TabIndex = 12;
            this.GroupBox1.TabStop = false;
            this.GroupBox1.Text = "Board Information";
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Location = new System.Drawing.Point(206, 24);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(67, 12);
            this.Label2.TabIndex = 5;
            this.Label2.Text = "Active Board";
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Location = new System.Drawing.Point(6, 26);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(61, 12);
            this.Label1.TabIndex = 4;
            this.Label1.Text = "Total Board";
            // 
            // nudActive
            // 
            this.nudActive.BackColor = System.Drawing.Color.Teal;
            this.nudActive.Location = new System.Drawing.Point(279, 21);
            this.nudActive.Name = "nudActive";
            this.nudActive.Size = new System.Drawing.Size(85, 22);
            this.nudActive.TabIndex = 3;
            // 
            // tbxTotal
            // 
            this.tbxTotal.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.tbxTotal.Location = new System.Drawing.Point(73, 21);
            this.tbxTotal.Name = "tbxTotal";
            this.tbxTotal.Size = new System.Drawing.Size(83, 22);
            this.tbxTotal.TabIndex = 2;
            // 
            // btnActive
            // 
            this.btnActive.Location = new System.Drawing.Point(433, 118);
            this.btnActive.Name = "btnActive";
            this.btnActive.Size = new System.Drawing.Size(94, 31);
            this.btnActive.TabIndex = 11;
            this.btnActive.Text = "Active";
            this.btnActive.UseVisualStyleBackColor = true;
            this.btnActive.Click += new System.EventHandler(this.btnActive_Click);
            // 
            // timer1
            // 
            this.timer1.Tick += new System.EventHandler(this.timer1_Tick);
            // 
            // GroupBox2
            // 
            this.GroupBox2.Controls.Add(this.lbxData);
            this.GroupBox2.Location = new System.Drawing.Point(533, 1);
            this.GroupBox2.Name = "GroupBox2";
            this.GroupBox2.Size = new System.Drawing.Size(111, 174);
            this.GroupBox2.TabIndex = 21;
            this.GroupBox2.TabStop = false;
            this.GroupBox2.Text = "Data Log";
            // 
            // lbxData
            // 
            this.lbxData.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.lbxData.FormattingEnabled = true;
            this.lbxData.ItemHeight = 12;
            this.lbxData.Items.AddRange(new object[] {
            "Counect Pin0 with ",
            "Pin17(GND(-))",
            "",
            "JMP1 to SE(Default)"});
            this.lbxData.Location = new System.Drawing.Point(3, 17);
            this.lbxData.Name = "lbxData";
            this.lbxData.Size = new System.Drawing.Size(102, 148);
            this.lbxData.TabIndex = 0;
            // 
            // lblYup
            // 
            this.lblYup.AutoSize = true;
            this.lblYup.Location = new System.Drawing.Point(10, 7);
            this.lblYup.Name = "lblYup";
            this.lblYup.Size = new System.Drawing.Size(17, 12);
            this.lblYup.TabIndex = 16;
            this.lblYup.Text = "10";
            // 
            // lblYDown
            // 
            this.lblYDown.AutoSize = true;
            this.lblYDown.Location = new System.Drawing.Point(6, 98);
            this.lblYDown.Name = "lblYDown";
            this.lblYDown.Size = new System.Drawing.Size(21, 12);
            this.lblYDown.TabIndex = 17;
            this.lblYDown.Text = "-10";
            // 
            // pbGB
            // 
            this.pbGB.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(192)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))));
            this.pbGB.Location = new System.Drawing.Point(27, 7);
            this.pbGB.Name = "pbGB";
            this.pbGB.Size = new System.Drawing.Size(500, 100);
            this.pbGB.TabIndex = 15;
            this.pbGB.TabStop = false;
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(647, 181);
            this.Controls.Add(this.GroupBox2);
            this.Controls.Add(this.lblYup);
            this.Controls.Add(this.lblYDown);
            this.Controls.Add(this.pbGB);
            this.Controls.Add(this.btnExit);
            this.Controls.Add(this.GroupBox1);
            this.Controls.Add(this.btnActive);
            this.Name = "Form1";
            this.Text = "M_Fun_2 Test";
            this.Load += new System.EventHandler(this.Form1_Load);
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form1_FormClosed);
            this.GroupBox1.ResumeLayout(false);
            this.GroupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.nudActive)).EndInit();
            this.GroupBox2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.pbGB)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
        #endregion
    }

}
