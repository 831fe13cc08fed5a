using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using demo_CSharp01;
using Xunit;

namespace CSharpTests
{
    public class CSharp01Tests
    {
        [Fact]
        public void Bools9To16LightDI1To8AndBools1To8LightDO1To8()
        {
            // Only exactly 1 lights a lamp: the 2 at BOOL 5 leaves DO5 off.
            Ui.Share("BOOL 9 1", "BOOL 10 0", "BOOL 11 1", "BOOL 16 1", "BOOL 1 1", "BOOL 2 0", "BOOL 4 1", "BOOL 5 2", "BOOL 8 1");
            using (Form1 form = new Form1())
            {
                form.Show();
                // Only DO8 is waited on, and the other panels are read right after it, so the test
                // relies on every lamp being updated in the same pass.
                Assert.True(Ui.WaitFor(() => form.PanelDO8.BackColor == Color.LightGreen));
                Panel[] di = { form.PanelDI1, form.PanelDI2, form.PanelDI3, form.PanelDI4, form.PanelDI5, form.PanelDI6, form.PanelDI7, form.PanelDI8 };
                Panel[] dout = { form.PanelDO1, form.PanelDO2, form.PanelDO3, form.PanelDO4, form.PanelDO5, form.PanelDO6, form.PanelDO7, form.PanelDO8 };
                Color on = Color.Red, off = Color.DarkRed;
                Assert.Equal(new[] { on, off, on, off, off, off, off, on }, di.Select(p => p.BackColor));
                on = Color.LightGreen;
                off = Color.DarkGreen;
                // BOOL 3, 6 and 7 have no line and stay dark, like BOOL 2 at 0.
                Assert.Equal(new[] { on, off, off, on, off, off, off, on }, dout.Select(p => p.BackColor));
            }
        }

        [Fact]
        public void OneAndZeroButtonsWriteBools1To4()
        {
            string path = Ui.Share();
            using (Form1 form = new Form1())
            {
                form.Show();
                foreach (Button button in new[] { form.ON_01, form.ON_02, form.ON_03, form.ON_04 })
                    button.PerformClick();
                Assert.Equal(new[] { "BOOL 1 1", "BOOL 2 1", "BOOL 3 1", "BOOL 4 1" }, Ui.Lines(path));
                foreach (Button button in new[] { form.OFF_01, form.OFF_02, form.OFF_03, form.OFF_04 })
                    button.PerformClick();
                // Each OFF click replaces the matching ON line. Because clicks 1 to 4 run in order
                // again, the lines come back in the same order with 0.
                Assert.Equal(new[] { "BOOL 1 0", "BOOL 2 0", "BOOL 3 0", "BOOL 4 0" }, Ui.Lines(path));
            }
        }

        [Fact]
        public void PickingAModeWritesItToDint21()
        {
            string path = Ui.Share();
            using (Form1 form = new Form1())
            {
                form.Show();
                // Index 2 ends up stored as 3, so the mode written to DINT 21 is the index plus
                // one.
                form.ComboBox1.SelectedIndex = 2;
            }
            // Exactly one line means that selecting the index wrote once.
            Assert.Equal(new[] { "DINT 21 3" }, Ui.Lines(path));
        }

        // A stored mode is selected again; with none stored the box stays empty and nothing is written.
        [Theory]
        [InlineData(new[] { "DINT 21 2" }, 1)]
        [InlineData(new string[0], -1)]
        public void TheStoredModeIsSelectedAtStart(string[] stored, int index)
        {
            string path = Ui.Share(stored);
            using (Form1 form = new Form1())
            {
                form.Show();
                // A stored 2 selects index 1, the reverse of the plus-one mapping above.
                Assert.Equal(index, form.ComboBox1.SelectedIndex);
            }
            // The file is unchanged, so restoring the selection writes nothing back; with nothing
            // stored, no file is created and Lines gives an empty array.
            Assert.Equal(stored, Ui.Lines(path));
        }
    }
}
