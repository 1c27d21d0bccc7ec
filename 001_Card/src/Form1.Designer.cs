using P1202_Ns;

namespace Card
{
    public partial class Form1 : System.Windows.Forms.Form
    {
        private const ushort wData = 100;
        private const ushort wTotalData = 300;
        private System.ComponentModel.IContainer components;

        internal System.Windows.Forms.ComboBox cbxScanCH3;
        internal System.Windows.Forms.NumericUpDown nudActive1;
        internal System.Windows.Forms.Label Label7;
        internal System.Windows.Forms.Label Label8;
        internal System.Windows.Forms.GroupBox GroupBox3;
        internal System.Windows.Forms.ComboBox cbxScanCH2;
        internal System.Windows.Forms.ComboBox cbxScanCH1;
        internal System.Windows.Forms.Label Label5;
        internal System.Windows.Forms.Label Label4;
        internal System.Windows.Forms.PictureBox pbGB;
        internal System.Windows.Forms.Label Label6;
        internal System.Windows.Forms.GroupBox GroupBox2;
        internal System.Windows.Forms.Label Label2;
        internal System.Windows.Forms.TextBox tbxTotal;
        internal System.Windows.Forms.Label Label3;
        internal System.Windows.Forms.NumericUpDown nudActive;
        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.Button btnExit;
        internal System.Windows.Forms.Button btnActive;
        internal System.Windows.Forms.GroupBox GroupBox1;

        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            if (disposing && this.components != null)
                this.components.Dispose();

            base.Dispose(disposing);
        }

        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            cbxScanCH3 = new System.Windows.Forms.ComboBox();
            nudActive1 = new System.Windows.Forms.NumericUpDown();
            Label7 = new System.Windows.Forms.Label();
            Label8 = new System.Windows.Forms.Label();
            GroupBox3 = new System.Windows.Forms.GroupBox();
            cbxScanCH2 = new System.Windows.Forms.ComboBox();
            cbxScanCH1 = new System.Windows.Forms.ComboBox();
            Label5 = new System.Windows.Forms.Label();
            Label4 = new System.Windows.Forms.Label();
            pbGB = new System.Windows.Forms.PictureBox();
            Label6 = new System.Windows.Forms.Label();
            GroupBox2 = new System.Windows.Forms.GroupBox();
            Label2 = new System.Windows.Forms.Label();
            tbxTotal = new System.Windows.Forms.TextBox();
            Label3 = new System.Windows.Forms.Label();
            nudActive = new System.Windows.Forms.NumericUpDown();
            Label1 = new System.Windows.Forms.Label();
            btnExit = new System.Windows.Forms.Button();
            btnActive = new System.Windows.Forms.Button();
            GroupBox1 = new System.Windows.Forms.GroupBox();
            ((System.ComponentModel.ISupportInitialize)nudActive1).BeginInit();
            GroupBox3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)pbGB).BeginInit();
            GroupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)nudActive).BeginInit();
            GroupBox1.SuspendLayout();
            this.SuspendLayout();
            // 
            // cbxScanCH3
            // 
            cbxScanCH3.BackColor = System.Drawing.Color.FromArgb(0, 192, 192);
            cbxScanCH3.FormattingEnabled = true;
            cbxScanCH3.Location = new System.Drawing.Point(40, 14);
            cbxScanCH3.Name = "cbxScanCH3";
            cbxScanCH3.Size = new System.Drawing.Size(79, 20);
            cbxScanCH3.TabIndex = 33;
            // 
            // nudActive1
            // 
            nudActive1.BackColor = System.Drawing.Color.FromArgb(0, 192, 192);
            nudActive1.Location = new System.Drawing.Point(86, 71);
            nudActive1.Name = "nudActive1";
            nudActive1.Size = new System.Drawing.Size(67, 22);
            nudActive1.TabIndex = 5;
            // 
            // Label7
            // 
            Label7.AutoSize = true;
            Label7.Location = new System.Drawing.Point(6, 76);
            Label7.Name = "Label7";
            Label7.Size = new System.Drawing.Size(76, 12);
            Label7.TabIndex = 4;
            Label7.Text = "Active Board 1";
            // 
            // Label8
            // 
            Label8.AutoSize = true;
            Label8.Location = new System.Drawing.Point(7, 100);
            Label8.Name = "Label8";
            Label8.Size = new System.Drawing.Size(23, 12);
            Label8.TabIndex = 43;
            Label8.Text = "-5V";
            // 
            // GroupBox3
            // 
            GroupBox3.Controls.Add(cbxScanCH2);
            GroupBox3.Controls.Add(cbxScanCH1);
            GroupBox3.Controls.Add(Label5);
            GroupBox3.Controls.Add(Label4);
            GroupBox3.Location = new System.Drawing.Point(184, 118);
            GroupBox3.Name = "GroupBox3";
            GroupBox3.Size = new System.Drawing.Size(156, 65);
            GroupBox3.TabIndex = 40;
            GroupBox3.TabStop = false;
            GroupBox3.Text = "Board 0 Channel";
            // 
            // cbxScanCH2
            // 
            cbxScanCH2.BackColor = System.Drawing.Color.FromArgb(0, 192, 192);
            cbxScanCH2.FormattingEnabled = true;
            cbxScanCH2.Location = new System.Drawing.Point(42, 43);
            cbxScanCH2.Name = "cbxScanCH2";
            cbxScanCH2.Size = new System.Drawing.Size(79, 20);
            cbxScanCH2.TabIndex = 29;
            // 
            // cbxScanCH1
            // 
            cbxScanCH1.BackColor = System.Drawing.Color.FromArgb(0, 192, 192);
            cbxScanCH1.FormattingEnabled = true;
            cbxScanCH1.Location = new System.Drawing.Point(42, 21);
            cbxScanCH1.Name = "cbxScanCH1";
            cbxScanCH1.Size = new System.Drawing.Size(79, 20);
            cbxScanCH1.TabIndex = 28;
            // 
            // Label5
            // 
            Label5.AutoSize = true;
            Label5.ForeColor = System.Drawing.Color.Blue;
            Label5.Location = new System.Drawing.Point(114, 47);
            Label5.Name = "Label5";
            Label5.Size = new System.Drawing.Size(38, 12);
            Label5.TabIndex = 27;
            Label5.Text = " _____";
            // 
            // Label4
            // 
            Label4.AutoSize = true;
            Label4.ForeColor = System.Drawing.Color.Red;
            Label4.Location = new System.Drawing.Point(114, 21);
            Label4.Name = "Label4";
            Label4.Size = new System.Drawing.Size(38, 12);
            Label4.TabIndex = 26;
            Label4.Text = " _____";
            // 
            // pbGB
            // 
            pbGB.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
            pbGB.Location = new System.Drawing.Point(29, 12);
            pbGB.Name = "pbGB";
            pbGB.Size = new System.Drawing.Size(400, 100);
            pbGB.TabIndex = 36;
            pbGB.TabStop = false;
            // 
            // Label6
            // 
            Label6.AutoSize = true;
            Label6.ForeColor = System.Drawing.Color.Black;
            Label6.Location = new System.Drawing.Point(112, 17);
            Label6.Name = "Label6";
            Label6.Size = new System.Drawing.Size(38, 12);
            Label6.TabIndex = 32;
            Label6.Text = " _____";
            // 
            // GroupBox2
            // 
            GroupBox2.Controls.Add(cbxScanCH3);
            GroupBox2.Controls.Add(Label6);
            GroupBox2.Location = new System.Drawing.Point(184, 186);
            GroupBox2.Name = "GroupBox2";
            GroupBox2.Size = new System.Drawing.Size(156, 40);
            GroupBox2.TabIndex = 41;
            GroupBox2.TabStop = false;
            GroupBox2.Text = "Board1 Channel";
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Location = new System.Drawing.Point(6, 47);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(76, 12);
            Label2.TabIndex = 1;
            Label2.Text = "Active Board 0";
            // 
            // tbxTotal
            // 
            tbxTotal.BackColor = System.Drawing.Color.FromArgb(255, 255, 128);
            tbxTotal.Location = new System.Drawing.Point(86, 15);
            tbxTotal.Name = "tbxTotal";
            tbxTotal.Size = new System.Drawing.Size(64, 22);
            tbxTotal.TabIndex = 2;
            // 
            // Label3
            // 
            Label3.AutoSize = true;
            Label3.Location = new System.Drawing.Point(5, 12);
            Label3.Name = "Label3";
            Label3.Size = new System.Drawing.Size(25, 12);
            Label3.TabIndex = 42;
            Label3.Text = "+5V";
            // 
            // nudActive
            // 
            nudActive.BackColor = System.Drawing.Color.FromArgb(0, 192, 192);
            nudActive.Location = new System.Drawing.Point(86, 43);
            nudActive.Name = "nudActive";
            nudActive.Size = new System.Drawing.Size(67, 22);
            nudActive.TabIndex = 3;
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Location = new System.Drawing.Point(4, 18);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(65, 12);
            Label1.TabIndex = 0;
            Label1.Text = "Total Boards";
            // 
            // btnExit
            // 
            btnExit.Location = new System.Drawing.Point(346, 189);
            btnExit.Name = "btnExit";
            btnExit.Size = new System.Drawing.Size(83, 37);
            btnExit.TabIndex = 39;
            btnExit.Text = "Exit";
            btnExit.UseVisualStyleBackColor = true;
            btnExit.Click += new System.EventHandler(this.btnExit_Click);
            // 
            // btnActive
            // 
            btnActive.Location = new System.Drawing.Point(346, 123);
            btnActive.Name = "btnActive";
            btnActive.Size = new System.Drawing.Size(83, 58);
            btnActive.TabIndex = 38;
            btnActive.Text = "Active";
            btnActive.UseVisualStyleBackColor = true;
            btnActive.Click += new System.EventHandler(this.btnActive_Click);
            // 
            // GroupBox1
            // 
            GroupBox1.Controls.Add(nudActive1);
            GroupBox1.Controls.Add(Label7);
            GroupBox1.Controls.Add(nudActive);
            GroupBox1.Controls.Add(tbxTotal);
            GroupBox1.Controls.Add(Label2);
            GroupBox1.Controls.Add(Label1);
            GroupBox1.Location = new System.Drawing.Point(19, 118);
            GroupBox1.Name = "GroupBox1";
            GroupBox1.Size = new System.Drawing.Size(159, 108);
            GroupBox1.TabIndex = 37;
            GroupBox1.TabStop = false;
            GroupBox1.Text = "Board Information";
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(435, 231);
            this.Controls.Add(Label8);
            this.Controls.Add(GroupBox3);
            this.Controls.Add(pbGB);
            this.Controls.Add(GroupBox2);
            this.Controls.Add(Label3);
            this.Controls.Add(btnExit);
            this.Controls.Add(btnActive);
            this.Controls.Add(GroupBox1);
            this.Name = "Form1";
            this.Text = "Capture Card";
            this.Load += new System.EventHandler(this.Form1_Load);
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form1_FormClosed);
            ((System.ComponentModel.ISupportInitialize)nudActive1).EndInit();
            GroupBox3.ResumeLayout(false);
            GroupBox3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)pbGB).EndInit();
            GroupBox2.ResumeLayout(false);
            GroupBox2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)nudActive).EndInit();
            GroupBox1.ResumeLayout(false);
            GroupBox1.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
    }

}
