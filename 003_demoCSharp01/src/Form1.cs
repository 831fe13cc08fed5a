/*
 * Shows eight output bits and eight input bits, held in numbered UserShare registers, as colored
 * panels, and lets the user write the first four output bits and a mode value. Button clicks write
 * registers 1 to 4 with Set_BOOL, and the combo box writes its selection to register 21 with
 * Set_DINT. Form1_Load starts a 250 ms timer and restores the combo box from register 21. After
 * that, every tick reads registers 1 to 16 and repaints the panels, so a click shows on screen at
 * the next tick rather than inside the click handler.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using UserShareNet;

namespace demo_CSharp01
{
    public partial class Form1 : Form
    {
        public Form1()
        {

            // InitializeComponent creates the controls and wires every event handler below, so it
            // must run before any of them can fire.
            InitializeComponent();

        }
        /// <summary>
        /// Maps the zero-based list position to the one-based mode: item "1" at index 0 stores 1,
        /// and item "3" at index 2 stores 3. If the selection is cleared, SelectedIndex is -1 and 0
        /// is stored.
        /// </summary>
        private void ComboBox1_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            short slot;

            slot = Convert.ToInt16(ComboBox1.SelectedIndex + 1);
            UserShare.Set_DINT(21, slot);
        }

        /// <summary>
        /// Each OFF button writes 0 to its output register and each ON button writes 1; only
        /// registers 1 to 4 have buttons on this form.
        /// </summary>
        private void OFF_04_Click(System.Object sender, System.EventArgs e)
        {
            UserShare.Set_BOOL(4, 0);
        }

        private void OFF_03_Click(System.Object sender, System.EventArgs e)
        {
            UserShare.Set_BOOL(3, 0);
        }

        private void OFF_02_Click(System.Object sender, System.EventArgs e)
        {
            UserShare.Set_BOOL(2, 0);
        }

        private void OFF_01_Click(System.Object sender, System.EventArgs e)
        {
            UserShare.Set_BOOL(1, 0);
        }

        private void ON_04_Click(System.Object sender, System.EventArgs e)
        {
            UserShare.Set_BOOL(4, 1);
        }

        private void ON_03_Click(System.Object sender, System.EventArgs e)
        {
            UserShare.Set_BOOL(3, 1);
        }

        private void ON_02_Click(System.Object sender, System.EventArgs e)
        {
            UserShare.Set_BOOL(2, 1);
        }

        private void ON_01_Click(System.Object sender, System.EventArgs e)
        {
            UserShare.Set_BOOL(1, 1);
        }

        private void Form1_Load(System.Object sender, System.EventArgs e)
        {
            Int32 value = 0;

            // 250 ms gives four panel refreshes per second.
            timer1.Interval = 250;
            // The first Tick arrives through the message loop, so it cannot run before this
            // handler returns and register 21 has been read.
            timer1.Enabled = true;

            // Register 21 is written by ComboBox1_SelectedIndexChanged. This call reads the mode
            // stored there at start-up.
            UserShare.Get_DINT(21, out value);       //Register_Index = 21,left DO select Slot

            // A stored value outside 1 to 3 leaves the combo box with no selection and does not
            // change register 21.
            if (value >= 1 && value <= 3)
            {
                // Setting SelectedIndex here raises SelectedIndexChanged, which writes the same
                // mode back to register 21.
                ComboBox1.SelectedIndex = value - 1;
            }

        }

        /// <summary>
        /// Repaints all sixteen panels from the current register values; nothing is cached between
        /// ticks.
        /// </summary>
        private void timer1_Tick(System.Object sender, System.EventArgs e)
        {
            ScanDI();
            ScanDO();
        }
        /// <summary>
        /// Reads output registers 1 to 8 into one reused byte. Only a value of exactly 1 turns a
        /// panel LightGreen; 0 or any other value shows DarkGreen, the colour the designer sets at
        /// start. Registers 5 to 8 have no buttons here, so their panels only show what is already
        /// stored there.
        /// </summary>
        private void ScanDO()
        {
            byte value = 0;

            UserShare.Get_BOOL(1, out value);   //Register_Index = 1 ~ 8 contorl DO(1) ~ DO(8)
            if (value == 1)
            {
                PanelDO1.BackColor = Color.LightGreen;
            }
            else
            {
                PanelDO1.BackColor = Color.DarkGreen;
            }
            UserShare.Get_BOOL(2, out value);
            if (value == 1)
            {
                PanelDO2.BackColor = Color.LightGreen;
            }
            else
            {
                PanelDO2.BackColor = Color.DarkGreen;
            }
            UserShare.Get_BOOL(3, out value);
            if (value == 1)
            {
                PanelDO3.BackColor = Color.LightGreen;
            }
            else
            {
                PanelDO3.BackColor = Color.DarkGreen;
            }
            UserShare.Get_BOOL(4, out value);
            if (value == 1)
            {
                PanelDO4.BackColor = Color.LightGreen;
            }
            else
            {
                PanelDO4.BackColor = Color.DarkGreen;
            }
            UserShare.Get_BOOL(5, out value);
            if (value == 1)
            {
                PanelDO5.BackColor = Color.LightGreen;
            }
            else
            {
                PanelDO5.BackColor = Color.DarkGreen;
            }
            UserShare.Get_BOOL(6, out value);
            if (value == 1)
            {
                PanelDO6.BackColor = Color.LightGreen;
            }
            else
            {
                PanelDO6.BackColor = Color.DarkGreen;
            }
            UserShare.Get_BOOL(7, out value);
            if (value == 1)
            {
                PanelDO7.BackColor = Color.LightGreen;
            }
            else
            {
                PanelDO7.BackColor = Color.DarkGreen;
            }
            UserShare.Get_BOOL(8, out value);
            if (value == 1)
            {
                PanelDO8.BackColor = Color.LightGreen;
            }
            else
            {
                PanelDO8.BackColor = Color.DarkGreen;
            }
        }
        /// <summary>
        /// Follows the same pattern for input registers 9 to 16, where register 9 drives PanelDI1
        /// and register 16 drives PanelDI8. Exactly 1 shows Red; anything else shows DarkRed, the
        /// designer's starting colour.
        /// </summary>
        private void ScanDI()
        {
            byte value = 0;

            UserShare.Get_BOOL(9, out value);   //Register_Index = 9 ~ 16 contorl DI(1) ~ DI(8)
            if (value == 1)
            {
                PanelDI1.BackColor = Color.Red;
            }
            else
            {
                PanelDI1.BackColor = Color.DarkRed;
            }
            UserShare.Get_BOOL(10, out value);
            if (value == 1)
            {
                PanelDI2.BackColor = Color.Red;
            }
            else
            {
                PanelDI2.BackColor = Color.DarkRed;
            }
            UserShare.Get_BOOL(11, out value);
            if (value == 1)
            {
                PanelDI3.BackColor = Color.Red;
            }
            else
            {
                PanelDI3.BackColor = Color.DarkRed;
            }
            UserShare.Get_BOOL(12, out value);
            if (value == 1)
            {
                PanelDI4.BackColor = Color.Red;
            }
            else
            {
                PanelDI4.BackColor = Color.DarkRed;
            }
            UserShare.Get_BOOL(13, out value);
            if (value == 1)
            {
                PanelDI5.BackColor = Color.Red;
            }
            else
            {
                PanelDI5.BackColor = Color.DarkRed;
            }
            UserShare.Get_BOOL(14, out value);
            if (value == 1)
            {
                PanelDI6.BackColor = Color.Red;
            }
            else
            {
                PanelDI6.BackColor = Color.DarkRed;
            }
            UserShare.Get_BOOL(15, out value);
            if (value == 1)
            {
                PanelDI7.BackColor = Color.Red;
            }
            else
            {
                PanelDI7.BackColor = Color.DarkRed;
            }
            UserShare.Get_BOOL(16, out value);
            if (value == 1)
            {
                PanelDI8.BackColor = Color.Red;
            }
            else
            {
                PanelDI8.BackColor = Color.DarkRed;
            }
        }
	}
}
