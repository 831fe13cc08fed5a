/*
 * Mirrors three numbered string slots of a shared store, reached through UserShare, into this form
 * in both directions. A timer reads slots 1 to 3 four times a second. It decodes each as UTF-8
 * text up to its first zero byte and shows it in a read-only box. Each button encodes its edit
 * box's text as UTF-8 and writes it to the slot with the same number.
 */
using System;
using System.Text;

using System.Media; //聲音
using System.Windows.Forms;
using System.Threading; //會用到  Thread 

using UserShareNet;

namespace demo_CSharp04
{
    public partial class Form1 : Form
    {
        public Form1()
        {
            InitializeComponent();
        }

        private void Form1_Load(object sender, EventArgs e)
        {

            // Polling starts only after the form loads, with 250 ms between ticks.
            timer1.Interval = 250;
            timer1.Enabled = true;

        }

        private void timer1_Tick(object sender, EventArgs e)
        {
            // One 255-byte buffer serves all three reads, and its size stays within the length
            // limit in byte_array_tounicode.
            Byte[] b = new byte[255];
            string d;

            UserShareNet.UserShare.Get_STRING(Convert.ToUInt16(1), b);
            d = byte_array_tounicode(b);
            this.string_val.Text = d;

            UserShareNet.UserShare.Get_STRING(Convert.ToUInt16(2), b);
            d = byte_array_tounicode(b);
            this.string_val2.Text = d;

            UserShareNet.UserShare.Get_STRING(Convert.ToUInt16(3), b);
            d = byte_array_tounicode(b);
            this.string_val3.Text = d;

        }

        private void Button_string_Click(object sender, EventArgs e)
        {
            Byte[] unicode_msg;
            unicode_msg = unicode_to_byte_array(this.new_string_val.Text);

            UserShareNet.UserShare.Set_STRING(Convert.ToUInt16(1), unicode_msg);
        }

        private void Button_string2_Click(object sender, EventArgs e)
        {
            Byte[] unicode_msg;
            unicode_msg = unicode_to_byte_array(this.new_string_val2.Text);

            UserShareNet.UserShare.Set_STRING(Convert.ToUInt16(2), unicode_msg);
        }

        private void Button_string3_Click(object sender, EventArgs e)
        {
            Byte[] unicode_msg;
            unicode_msg = unicode_to_byte_array(this.new_string_val3.Text);

            UserShareNet.UserShare.Set_STRING(Convert.ToUInt16(3), unicode_msg);

        }

        private string byte_array_tounicode(Byte[] buf)
        {
            if (buf.Length > 255)
                return null;

            // The first zero byte ends the string; a buffer without one is decoded whole.
            int length = Array.IndexOf(buf, (byte)0);
            // For the bytes 0x48 0x69 0x00, IndexOf returns 2 and the result is "Hi".
            string str = System.Text.Encoding.GetEncoding("UTF-8").GetString(buf, 0, length < 0 ? buf.Length : length);

            return str;
        }

        private Byte[] unicode_to_byte_array(string msg)
        {
            // The limit counts characters, not bytes, so 100 three-byte characters pass and encode
            // to 300 bytes.
            if (msg.Length > 255)
                return null;

            Byte[] array = System.Text.Encoding.GetEncoding("UTF-8").GetBytes(msg);
            return array;
        }
    }
}
