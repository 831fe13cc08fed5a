namespace demo_CSharp01
{
	public partial class Form1
	{
	    private System.ComponentModel.IContainer components;
	    internal System.Windows.Forms.Label Label1;
	    internal System.Windows.Forms.Panel PanelDI8;
	    internal System.Windows.Forms.Panel PanelDI7;
	    internal System.Windows.Forms.Panel PanelDI6;
	    internal System.Windows.Forms.Panel PanelDI5;
		internal System.Windows.Forms.Panel PanelDI4;
		internal System.Windows.Forms.Panel PanelDI3;
		internal System.Windows.Forms.Panel PanelDI2;
		internal System.Windows.Forms.Label Label2;
		internal System.Windows.Forms.Panel PanelDI1;
		internal System.Windows.Forms.Panel Panel1;
		internal System.Windows.Forms.ComboBox ComboBox1;
		internal System.Windows.Forms.Label Label4;
		internal System.Windows.Forms.Button OFF_04;
		internal System.Windows.Forms.Button OFF_03;
		internal System.Windows.Forms.Button OFF_02;
		internal System.Windows.Forms.Button OFF_01;
		internal System.Windows.Forms.Button ON_04;
		internal System.Windows.Forms.Button ON_03;
		internal System.Windows.Forms.Button ON_02;
		internal System.Windows.Forms.Button ON_01;
		internal System.Windows.Forms.Panel PanelDO8;
		internal System.Windows.Forms.Panel PanelDO7;
		internal System.Windows.Forms.Panel PanelDO6;
		internal System.Windows.Forms.Panel PanelDO5;
		internal System.Windows.Forms.Panel PanelDO4;
		internal System.Windows.Forms.Panel PanelDO3;
		internal System.Windows.Forms.Panel PanelDO2;
		internal System.Windows.Forms.Panel PanelDO1;
		internal System.Windows.Forms.Label Label3;
		private System.Windows.Forms.Timer timer1;
		
        protected override void Dispose(bool disposing)
        {
            if (disposing && this.components != null)
            {
                this.components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.Label1 = new System.Windows.Forms.Label();
            this.PanelDI8 = new System.Windows.Forms.Panel();
            this.PanelDI7 = new System.Windows.Forms.Panel();
            this.PanelDI6 = new System.Windows.Forms.Panel();
            this.PanelDI5 = new System.Windows.Forms.Panel();
            this.PanelDI4 = new System.Windows.Forms.Panel();
            this.PanelDI3 = new System.Windows.Forms.Panel();
            this.PanelDI2 = new System.Windows.Forms.Panel();
            this.Label2 = new System.Windows.Forms.Label();
            this.PanelDI1 = new System.Windows.Forms.Panel();
            this.Panel1 = new System.Windows.Forms.Panel();
            this.ComboBox1 = new System.Windows.Forms.ComboBox();
            this.Label4 = new System.Windows.Forms.Label();
            this.OFF_04 = new System.Windows.Forms.Button();
            this.OFF_03 = new System.Windows.Forms.Button();
            this.OFF_02 = new System.Windows.Forms.Button();
            this.OFF_01 = new System.Windows.Forms.Button();
            this.ON_04 = new System.Windows.Forms.Button();
            this.ON_03 = new System.Windows.Forms.Button();
            this.ON_02 = new System.Windows.Forms.Button();
            this.ON_01 = new System.Windows.Forms.Button();
            this.PanelDO8 = new System.Windows.Forms.Panel();
            this.PanelDO7 = new System.Windows.Forms.Panel();
            this.PanelDO6 = new System.Windows.Forms.Panel();
            this.PanelDO5 = new System.Windows.Forms.Panel();
            this.PanelDO4 = new System.Windows.Forms.Panel();
            this.PanelDO3 = new System.Windows.Forms.Panel();
            this.PanelDO2 = new System.Windows.Forms.Panel();
            this.PanelDO1 = new System.Windows.Forms.Panel();
            this.Label3 = new System.Windows.Forms.Label();
            this.timer1 = new System.Windows.Forms.Timer();
            this.Panel1.SuspendLayout();
            this.SuspendLayout();
            //
            //Label1
            //
            this.Label1.Font = new System.Drawing.Font("Arial", 10.0F, System.Drawing.FontStyle.Bold);
            this.Label1.Location = new System.Drawing.Point(66, 46);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(468, 37);
            this.Label1.Text = "Please plug one I-87055W in slot 0 of the WinPAC-8xx8 ";
            //
            //PanelDI8
            //
            this.PanelDI8.BackColor = System.Drawing.Color.DarkRed;
            this.PanelDI8.Location = new System.Drawing.Point(523, 105);
            this.PanelDI8.Name = "PanelDI8";
            this.PanelDI8.Size = new System.Drawing.Size(34, 31);
            //
            //PanelDI7
            //
            this.PanelDI7.BackColor = System.Drawing.Color.DarkRed;
            this.PanelDI7.Location = new System.Drawing.Point(467, 105);
            this.PanelDI7.Name = "PanelDI7";
            this.PanelDI7.Size = new System.Drawing.Size(34, 31);
            //
            //PanelDI6
            //
            this.PanelDI6.BackColor = System.Drawing.Color.DarkRed;
            this.PanelDI6.Location = new System.Drawing.Point(411, 105);
            this.PanelDI6.Name = "PanelDI6";
            this.PanelDI6.Size = new System.Drawing.Size(34, 31);
            //
            //PanelDI5
            //
            this.PanelDI5.BackColor = System.Drawing.Color.DarkRed;
            this.PanelDI5.Location = new System.Drawing.Point(355, 105);
            this.PanelDI5.Name = "PanelDI5";
            this.PanelDI5.Size = new System.Drawing.Size(34, 31);
            //
            //PanelDI4
            //
            this.PanelDI4.BackColor = System.Drawing.Color.DarkRed;
            this.PanelDI4.Location = new System.Drawing.Point(300, 105);
            this.PanelDI4.Name = "PanelDI4";
            this.PanelDI4.Size = new System.Drawing.Size(34, 31);
            //
            //PanelDI3
            //
            this.PanelDI3.BackColor = System.Drawing.Color.DarkRed;
            this.PanelDI3.Location = new System.Drawing.Point(244, 105);
            this.PanelDI3.Name = "PanelDI3";
            this.PanelDI3.Size = new System.Drawing.Size(34, 31);
            //
            //PanelDI2
            //
            this.PanelDI2.BackColor = System.Drawing.Color.DarkRed;
            this.PanelDI2.Location = new System.Drawing.Point(188, 105);
            this.PanelDI2.Name = "PanelDI2";
            this.PanelDI2.Size = new System.Drawing.Size(34, 31);
            //
            //Label2
            //
            this.Label2.ForeColor = System.Drawing.Color.Blue;
            this.Label2.Location = new System.Drawing.Point(66, 105);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(49, 38);
            this.Label2.Text = "DI";
            //
            //PanelDI1
            //
            this.PanelDI1.BackColor = System.Drawing.Color.DarkRed;
            this.PanelDI1.Location = new System.Drawing.Point(132, 105);
            this.PanelDI1.Name = "PanelDI1";
            this.PanelDI1.Size = new System.Drawing.Size(34, 31);
            //
            //Panel1
            //
            this.Panel1.Controls.Add(this.ComboBox1);
            this.Panel1.Controls.Add(this.Label4);
            this.Panel1.Controls.Add(this.OFF_04);
            this.Panel1.Controls.Add(this.OFF_03);
            this.Panel1.Controls.Add(this.OFF_02);
            this.Panel1.Controls.Add(this.OFF_01);
            this.Panel1.Controls.Add(this.ON_04);
            this.Panel1.Controls.Add(this.ON_03);
            this.Panel1.Controls.Add(this.ON_02);
            this.Panel1.Controls.Add(this.ON_01);
            this.Panel1.Controls.Add(this.PanelDO8);
            this.Panel1.Controls.Add(this.PanelDO7);
            this.Panel1.Controls.Add(this.PanelDO6);
            this.Panel1.Controls.Add(this.PanelDO5);
            this.Panel1.Controls.Add(this.PanelDO4);
            this.Panel1.Controls.Add(this.PanelDO3);
            this.Panel1.Controls.Add(this.PanelDO2);
            this.Panel1.Controls.Add(this.PanelDO1);
            this.Panel1.Controls.Add(this.Label3);
            this.Panel1.Location = new System.Drawing.Point(66, 165);
            this.Panel1.Name = "Panel1";
            this.Panel1.Size = new System.Drawing.Size(491, 160);
            //
            //ComboBox1
            //
            this.ComboBox1.Items.Add("1");
            this.ComboBox1.Items.Add("2");
            this.ComboBox1.Items.Add("3");
            this.ComboBox1.Location = new System.Drawing.Point(369, 70);
            this.ComboBox1.Name = "ComboBox1";
            this.ComboBox1.Size = new System.Drawing.Size(62, 23);
            this.ComboBox1.TabIndex = 54;
            this.ComboBox1.SelectedIndexChanged += new System.EventHandler(this.ComboBox1_SelectedIndexChanged);
            //
            //Label4
            //
            this.Label4.Location = new System.Drawing.Point(297, 70);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(66, 29);
            this.Label4.Text = "Mode :";
            //
            //OFF_04
            //
            this.OFF_04.Location = new System.Drawing.Point(220, 107);
            this.OFF_04.Name = "OFF_04";
            this.OFF_04.Size = new System.Drawing.Size(34, 31);
            this.OFF_04.TabIndex = 43;
            this.OFF_04.Text = "0";
            this.OFF_04.Click += new System.EventHandler(this.OFF_04_Click);
            //
            //OFF_03
            //
            this.OFF_03.Location = new System.Drawing.Point(163, 107);
            this.OFF_03.Name = "OFF_03";
            this.OFF_03.Size = new System.Drawing.Size(34, 31);
            this.OFF_03.TabIndex = 42;
            this.OFF_03.Text = "0";
            this.OFF_03.Click += new System.EventHandler(this.OFF_03_Click);
            //
            //OFF_02
            //
            this.OFF_02.Location = new System.Drawing.Point(107, 107);
            this.OFF_02.Name = "OFF_02";
            this.OFF_02.Size = new System.Drawing.Size(34, 31);
            this.OFF_02.TabIndex = 41;
            this.OFF_02.Text = "0";
            this.OFF_02.Click += new System.EventHandler(this.OFF_02_Click);
            //
            //OFF_01
            //
            this.OFF_01.Location = new System.Drawing.Point(50, 107);
            this.OFF_01.Name = "OFF_01";
            this.OFF_01.Size = new System.Drawing.Size(34, 31);
            this.OFF_01.TabIndex = 40;
            this.OFF_01.Text = "0";
            this.OFF_01.Click += new System.EventHandler(this.OFF_01_Click);
            //
            //ON_04
            //
            this.ON_04.Location = new System.Drawing.Point(220, 70);
            this.ON_04.Name = "ON_04";
            this.ON_04.Size = new System.Drawing.Size(34, 31);
            this.ON_04.TabIndex = 30;
            this.ON_04.Text = "1";
            this.ON_04.Click += new System.EventHandler(this.ON_04_Click);
            //
            //ON_03
            //
            this.ON_03.Location = new System.Drawing.Point(163, 70);
            this.ON_03.Name = "ON_03";
            this.ON_03.Size = new System.Drawing.Size(34, 31);
            this.ON_03.TabIndex = 29;
            this.ON_03.Text = "1";
            this.ON_03.Click += new System.EventHandler(this.ON_03_Click);
            //
            //ON_02
            //
            this.ON_02.Location = new System.Drawing.Point(107, 70);
            this.ON_02.Name = "ON_02";
            this.ON_02.Size = new System.Drawing.Size(34, 31);
            this.ON_02.TabIndex = 28;
            this.ON_02.Text = "1";
            this.ON_02.Click += new System.EventHandler(this.ON_02_Click);
            //
            //ON_01
            //
            this.ON_01.Location = new System.Drawing.Point(50, 70);
            this.ON_01.Name = "ON_01";
            this.ON_01.Size = new System.Drawing.Size(34, 31);
            this.ON_01.TabIndex = 18;
            this.ON_01.Text = "1";
            this.ON_01.Click += new System.EventHandler(this.ON_01_Click);
            //
            //PanelDO8
            //
            this.PanelDO8.BackColor = System.Drawing.Color.DarkGreen;
            this.PanelDO8.Location = new System.Drawing.Point(441, 12);
            this.PanelDO8.Name = "PanelDO8";
            this.PanelDO8.Size = new System.Drawing.Size(34, 31);
            //
            //PanelDO7
            //
            this.PanelDO7.BackColor = System.Drawing.Color.DarkGreen;
            this.PanelDO7.Location = new System.Drawing.Point(385, 12);
            this.PanelDO7.Name = "PanelDO7";
            this.PanelDO7.Size = new System.Drawing.Size(34, 31);
            //
            //PanelDO6
            //
            this.PanelDO6.BackColor = System.Drawing.Color.DarkGreen;
            this.PanelDO6.Location = new System.Drawing.Point(329, 12);
            this.PanelDO6.Name = "PanelDO6";
            this.PanelDO6.Size = new System.Drawing.Size(34, 31);
            //
            //PanelDO5
            //
            this.PanelDO5.BackColor = System.Drawing.Color.DarkGreen;
            this.PanelDO5.Location = new System.Drawing.Point(273, 12);
            this.PanelDO5.Name = "PanelDO5";
            this.PanelDO5.Size = new System.Drawing.Size(34, 31);
            //
            //PanelDO4
            //
            this.PanelDO4.BackColor = System.Drawing.Color.DarkGreen;
            this.PanelDO4.Location = new System.Drawing.Point(218, 12);
            this.PanelDO4.Name = "PanelDO4";
            this.PanelDO4.Size = new System.Drawing.Size(34, 31);
            //
            //PanelDO3
            //
            this.PanelDO3.BackColor = System.Drawing.Color.DarkGreen;
            this.PanelDO3.Location = new System.Drawing.Point(162, 12);
            this.PanelDO3.Name = "PanelDO3";
            this.PanelDO3.Size = new System.Drawing.Size(34, 31);
            //
            //PanelDO2
            //
            this.PanelDO2.BackColor = System.Drawing.Color.DarkGreen;
            this.PanelDO2.Location = new System.Drawing.Point(106, 12);
            this.PanelDO2.Name = "PanelDO2";
            this.PanelDO2.Size = new System.Drawing.Size(34, 31);
            //
            //PanelDO1
            //
            this.PanelDO1.BackColor = System.Drawing.Color.DarkGreen;
            this.PanelDO1.Location = new System.Drawing.Point(50, 12);
            this.PanelDO1.Name = "PanelDO1";
            this.PanelDO1.Size = new System.Drawing.Size(34, 31);
            //
            //Label3
            //
            this.Label3.ForeColor = System.Drawing.Color.Blue;
            this.Label3.Location = new System.Drawing.Point(3, 12);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(30, 38);
            this.Label3.Text = "DO";
            //
            //timer1
            //
            this.timer1.Tick += new System.EventHandler(this.timer1_Tick);
            //
            //Form1
            //
            this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
            this.AutoScroll = true;
            this.ClientSize = new System.Drawing.Size(638, 455);
            this.Controls.Add(this.Panel1);
            this.Controls.Add(this.PanelDI8);
            this.Controls.Add(this.PanelDI7);
            this.Controls.Add(this.PanelDI6);
            this.Controls.Add(this.PanelDI5);
            this.Controls.Add(this.PanelDI4);
            this.Controls.Add(this.PanelDI3);
            this.Controls.Add(this.PanelDI2);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.PanelDI1);
            this.Controls.Add(this.Label1);
            this.Name = "Form1";
            this.Text= "WinPAC-8xx8 C#.net 2008 Demo 1 - demo_CSharp01";
            this.Load += new System.EventHandler(this.Form1_Load);
            this.Panel1.ResumeLayout(false);
            this.ResumeLayout(false);
        }
	}
}
