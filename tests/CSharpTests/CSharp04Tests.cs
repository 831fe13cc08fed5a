/*
 * Tests demo_CSharp04's Form1 text boxes. STRING 1 to 3 show in string_val to string_val3, and
 * each button writes its new_string_val box to the matching address.
 */
using demo_CSharp04;
using Xunit;

namespace CSharpTests
{
    public class CSharp04Tests
    {
        [Fact]
        public void StringsAtAddresses1To3ShowInTheirBoxes()
        {
            Ui.Share("STRING 1 a longer first text", "STRING 2 second", "STRING 3 third");
            using (Form1 form = new Form1())
            {
                form.Show();
                Assert.True(Ui.WaitFor(() => form.string_val3.Text == "third"));
                // Get_STRING cuts at the buffer length, so the full 19-character text showing
                // means the form's buffer holds at least that many bytes.
                Assert.Equal("a longer first text", form.string_val.Text);
                Assert.Equal("second", form.string_val2.Text);
            }
        }

        [Fact]
        public void EachButtonWritesItsBoxToItsAddress()
        {
            string path = Ui.Share();
            using (Form1 form = new Form1())
            {
                form.Show();
                form.new_string_val.Text = "Hello world";
                // The umlauts and CJK characters check the UTF-8 round trip: Set_STRING decodes
                // the bytes the form passes, and the file is read back as UTF-8.
                form.new_string_val2.Text = "Grüße, 溫度";
                form.new_string_val3.Text = "Msg3";
                form.Button_string.PerformClick();
                form.Button_string2.PerformClick();
                form.Button_string3.PerformClick();
            }
            Assert.Equal(new[] { "STRING 1 Hello world", "STRING 2 Grüße, 溫度", "STRING 3 Msg3" }, Ui.Lines(path));
        }
    }
}
