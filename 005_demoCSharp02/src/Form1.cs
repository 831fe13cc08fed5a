/*
 * Shows four analog inputs and four analog outputs tied to numbered REAL slots of
 * UserShareNet.UserShare. After the form loads, a 250 ms timer calls ScanAI, which copies slots 9
 * to 12 into the AI boxes and slot 1 into the first AO box. Each Go button parses its own AO box
 * and writes slot 2, 3 or 4. Text that won't parse, or a value outside -10.0 to +10.0, gets a
 * message box and no write. The click handlers carry the parse result between steps through the
 * shared fields is_try_ok and temp_single.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Text;
using System.Windows.Forms;

namespace demo_CSharp02
{
    public class Form1 : System.Windows.Forms.Form
    {
        #region Windows Form Designer generated code

        public Form1()
        {

            //This call is required by the Windows Form Designer.
         InitializeComponent();
        }

        //Form overrides dispose to clean up the component list.
        protected override void Dispose(bool disposing)
        {
            if (disposing)
            {
                if ((components != null))
                {
                    components.Dispose();
                }
            }
            base.Dispose(disposing);
        }



        //Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;

        //NOTE: The following procedure is required by the Windows Form Designer
        //It can be modified using the Windows Form Designer.  
        //Do not modify it using the code editor.
        private System.Windows.Forms.Label label1;
        internal System.Windows.Forms.TextBox AI_Value4;
        internal System.Windows.Forms.TextBox AI_Value3;
        internal System.Windows.Forms.TextBox AI_Value2;
        internal System.Windows.Forms.TextBox AI_Value1;
        internal System.Windows.Forms.Button Button4;
        internal System.Windows.Forms.Button Button3;
        internal System.Windows.Forms.Button Button2;
        internal System.Windows.Forms.TextBox AO_Value4;
        internal System.Windows.Forms.TextBox AO_Value3;
        internal System.Windows.Forms.TextBox AO_Value2;
        internal System.Windows.Forms.TextBox AO_Value1;
        internal System.Windows.Forms.Label Label3;
        internal System.Windows.Forms.Label Label2;
        private System.Windows.Forms.Timer timer1;
        /// <summary>
        /// Set to 1 at the start of each click handler and cleared when parsing fails, so its value
        /// between clicks means nothing.
        /// </summary>
        private byte is_try_ok;
        private float temp_single;
        private void InitializeComponent()
        {
   System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Form1));
            this.label1 = new System.Windows.Forms.Label();
            this.AI_Value4 = new System.Windows.Forms.TextBox();
            this.AI_Value3 = new System.Windows.Forms.TextBox();
            this.AI_Value2 = new System.Windows.Forms.TextBox();
            this.AI_Value1 = new System.Windows.Forms.TextBox();
            this.Button4 = new System.Windows.Forms.Button();
            this.Button3 = new System.Windows.Forms.Button();
            this.Button2 = new System.Windows.Forms.Button();
            this.AO_Value4 = new System.Windows.Forms.TextBox();
            this.AO_Value3 = new System.Windows.Forms.TextBox();
            this.AO_Value2 = new System.Windows.Forms.TextBox();
            this.AO_Value1 = new System.Windows.Forms.TextBox();
            this.Label3 = new System.Windows.Forms.Label();
            this.Label2 = new System.Windows.Forms.Label();
            this.timer1 = new System.Windows.Forms.Timer();
            this.SuspendLayout();
            this.label1.Location = new System.Drawing.Point(40, 41);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(558, 90);
            this.label1.Text = resources.GetString("label1.Text");
            this.AI_Value4.Location = new System.Drawing.Point(426, 339);
            this.AI_Value4.Name = "AI_Value4";
            this.AI_Value4.Size = new System.Drawing.Size(111, 23);
            this.AI_Value4.TabIndex = 31;
            this.AI_Value3.Location = new System.Drawing.Point(426, 298);
            this.AI_Value3.Name = "AI_Value3";
            this.AI_Value3.Size = new System.Drawing.Size(111, 23);
            this.AI_Value3.TabIndex = 30;
            this.AI_Value2.Location = new System.Drawing.Point(426, 254);
            this.AI_Value2.Name = "AI_Value2";
            this.AI_Value2.Size = new System.Drawing.Size(111, 23);
            this.AI_Value2.TabIndex = 29;
            this.AI_Value1.Location = new System.Drawing.Point(426, 209);
            this.AI_Value1.Name = "AI_Value1";
            this.AI_Value1.Size = new System.Drawing.Size(111, 23);
            this.AI_Value1.TabIndex = 28;
            this.Button4.Location = new System.Drawing.Point(232, 339);
            this.Button4.Name = "Button4";
            this.Button4.Size = new System.Drawing.Size(65, 25);
            this.Button4.TabIndex = 27;
            this.Button4.Text = "Go4";
            this.Button4.Click += new System.EventHandler(this.Button4_Click);
            this.Button3.Location = new System.Drawing.Point(232, 298);
            this.Button3.Name = "Button3";
            this.Button3.Size = new System.Drawing.Size(65, 25);
            this.Button3.TabIndex = 26;
            this.Button3.Text = "Go3";
            this.Button3.Click += new System.EventHandler(this.Button3_Click);
            this.Button2.Location = new System.Drawing.Point(232, 252);
            this.Button2.Name = "Button2";
            this.Button2.Size = new System.Drawing.Size(65, 25);
            this.Button2.TabIndex = 25;
            this.Button2.Text = "Go2";
            this.Button2.Click += new System.EventHandler(this.Button2_Click);
            this.AO_Value4.Location = new System.Drawing.Point(104, 341);
            this.AO_Value4.Name = "AO_Value4";
            this.AO_Value4.Size = new System.Drawing.Size(111, 23);
            this.AO_Value4.TabIndex = 24;
            this.AO_Value3.Location = new System.Drawing.Point(104, 298);
            this.AO_Value3.Name = "AO_Value3";
            this.AO_Value3.Size = new System.Drawing.Size(111, 23);
            this.AO_Value3.TabIndex = 23;
            this.AO_Value2.Location = new System.Drawing.Point(104, 254);
            this.AO_Value2.Name = "AO_Value2";
            this.AO_Value2.Size = new System.Drawing.Size(111, 23);
            this.AO_Value2.TabIndex = 22;
            this.AO_Value1.Location = new System.Drawing.Point(104, 209);
            this.AO_Value1.Name = "AO_Value1";
            this.AO_Value1.Size = new System.Drawing.Size(111, 23);
            this.AO_Value1.TabIndex = 21;
            this.Label3.ForeColor = System.Drawing.Color.Blue;
            this.Label3.Location = new System.Drawing.Point(404, 183);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(155, 23);
            this.Label3.Text = "A/I (-10.0 to +10.0 Volt)";
            this.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            this.Label2.ForeColor = System.Drawing.Color.Blue;
            this.Label2.Location = new System.Drawing.Point(79, 183);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(161, 23);
            this.Label2.Text = "A/O (-10.0 to +10.0 Volt)";
            this.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            this.timer1.Tick += new System.EventHandler(this.timer1_Tick);
            this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
            this.AutoScroll = true;
            this.ClientSize = new System.Drawing.Size(638, 455);
            this.Controls.Add(this.AI_Value4);
            this.Controls.Add(this.AI_Value3);
            this.Controls.Add(this.AI_Value2);
            this.Controls.Add(this.AI_Value1);
            this.Controls.Add(this.Button4);
            this.Controls.Add(this.Button3);
            this.Controls.Add(this.Button2);
            this.Controls.Add(this.AO_Value4);
            this.Controls.Add(this.AO_Value3);
            this.Controls.Add(this.AO_Value2);
            this.Controls.Add(this.AO_Value1);
            this.Controls.Add(this.Label3);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.label1);
            this.Name = "Form1";
            this.Text = "WinPAC-8xx8 C#.net 2008 Demo 2 - demo_CSharp02";
            this.Load += new System.EventHandler(this.Form1_Load);
            this.ResumeLayout(false);

        }

        #endregion

        /// <summary>
        /// Scales a signed 16-bit count to volts, with a separate divisor per sign so both ends
        /// reach exactly ±10: 32767 gives 10.0, -32768 gives -10.0, and 16384 gives about 5.0.
        /// </summary>
        float convert_8017(short val)
        {
            if (val >= 0)
                return (Convert.ToSingle(val) * 10.0F) / 32767.0F;
            else
                return (Convert.ToSingle(val) * 10.0F) / 32768.0F;
        }

        void ScanAI()
        {
            float val_single;

            //Scan AI
            UserShareNet.UserShare.Get_REAL(9, out val_single);
            // Each slot value is shown with three decimals, e.g. 2.5 appears as "2.500".
            AI_Value1.Text = val_single.ToString("0.000");

            UserShareNet.UserShare.Get_REAL(10, out val_single);
            AI_Value2.Text = val_single.ToString("0.000");

            UserShareNet.UserShare.Get_REAL(11, out val_single);
            AI_Value3.Text = val_single.ToString("0.000");

            UserShareNet.UserShare.Get_REAL(12, out val_single);
            AI_Value4.Text = val_single.ToString("0.000");

            //Scan AO-1
            UserShareNet.UserShare.Get_REAL(1, out val_single);
            // AO_Value1 is overwritten every tick, so anything typed into it is replaced within
            // 250 ms, while the other AO boxes keep the user's text.
            AO_Value1.Text = val_single.ToString("0.000");
        }

        /// <summary>
        /// Returns 1 when the value lies within -10.0 to +10.0 inclusive, so exactly 10.0 passes;
        /// otherwise warns and returns 0 so the caller aborts.
        /// </summary>
        byte check_87024(float float_val)
        {
            if (float_val > 10.0F || float_val < -10.0F)
            {
                MessageBox.Show("Value should be between -10.0 to +10.0 !");
                return 0;
            }
            return 1;
        }
        /// <summary>
        /// Parses with the current culture's number format; a parse failure or out-of-range value
        /// returns before Set_REAL, leaving slot 4 unchanged. Button3_Click and Button2_Click
        /// repeat these steps for slots 3 and 2.
        /// </summary>
        private void Button4_Click(object sender, System.EventArgs e)
        {
            is_try_ok = 1;
            try
            {
                temp_single = float.Parse(AO_Value4.Text);
            }
            catch
            {
                is_try_ok = 0;
                MessageBox.Show("Wrong value !");
            }
            if (is_try_ok == 0)
                return;
            if (check_87024(temp_single) == 0)
                return;
            UserShareNet.UserShare.Set_REAL(4, temp_single);
        }

        private void Button3_Click(object sender, System.EventArgs e)
        {
            is_try_ok = 1;
            try
            {
                temp_single = float.Parse(AO_Value3.Text);
            }
            catch
            {
                is_try_ok = 0;
                MessageBox.Show("Wrong value !");
            }
            if (is_try_ok == 0)
                return;
            if (check_87024(temp_single) == 0)
                return;
            UserShareNet.UserShare.Set_REAL(3, temp_single);
        }

        private void Button2_Click(object sender, System.EventArgs e)
        {
             is_try_ok = 1;
            try
            {
                temp_single = float.Parse(AO_Value2.Text);
            }
            catch
            {
                is_try_ok = 0;
                MessageBox.Show("Wrong value !");
            }
            if (is_try_ok == 0)
                return;
            if (check_87024(temp_single) == 0)
                return;
            UserShareNet.UserShare.Set_REAL(2, temp_single);
        }

        private void Form1_Load(object sender, System.EventArgs e)
        {
            // The interval is in milliseconds, so inputs refresh four times a second.
            timer1.Interval = 250;
            timer1.Enabled = true;
        }

        private void timer1_Tick(object sender, System.EventArgs e)
        {
            ScanAI();
        }
    }
}
