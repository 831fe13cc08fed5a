using demo_CSharp02;
using Xunit;

namespace CSharpTests
{
    public class CSharp02Tests
    {
        [Fact]
        public void Reals9To12And1ShowInTheAnalogBoxes()
        {
            Ui.Share("REAL 9 1.5", "REAL 10 -2.25", "REAL 11 0.1234", "REAL 12 10", "REAL 1 -3.5");
            using (Form1 form = new Form1())
            {
                form.Show();
                Assert.True(Ui.WaitFor(() => form.AO_Value1.Text == "-3.500"));
                // 0.1234 shows as "0.123" and 10 as "10.000", which is three fixed decimals.
                Assert.Equal(new[] { "1.500", "-2.250", "0.123", "10.000" },
                    new[] { form.AI_Value1.Text, form.AI_Value2.Text, form.AI_Value3.Text, form.AI_Value4.Text });
            }
        }

        [Fact]
        public void GoButtonsWriteTheirBoxesToReals2To4()
        {
            string path = Ui.Share();
            using (Form1 form = new Form1())
            {
                form.Show();
                form.AO_Value2.Text = "1.5";
                form.AO_Value3.Text = "-2.5";
                form.AO_Value4.Text = "10.0";
                // Null means no message box opened, which is the outcome these valid values need.
                Assert.Null(Ui.ClickAndCloseMessage(form.Button2));
                Assert.Null(Ui.ClickAndCloseMessage(form.Button3));
                Assert.Null(Ui.ClickAndCloseMessage(form.Button4));
            }
            // "10.0" is stored as "10" because Set_REAL writes the float in round-trip "R" form.
            Assert.Equal(new[] { "REAL 2 1.5", "REAL 3 -2.5", "REAL 4 10" }, Ui.Lines(path));
        }

        [Theory]
        [InlineData("1,5x", "Wrong value !")]
        [InlineData("10.01", "Value should be between -10.0 to +10.0 !")]
        [InlineData("-10.5", "Value should be between -10.0 to +10.0 !")]
        public void BadTextShowsAMessageAndWritesNothing(string text, string message)
        {
            string path = Ui.Share();
            using (Form1 form = new Form1())
            {
                form.Show();
                form.AO_Value3.Text = text;
                Assert.Equal(message, Ui.ClickAndCloseMessage(form.Button3));
            }
            // With no write, the file is never created and Lines returns an empty array.
            Assert.Empty(Ui.Lines(path));
        }
    }
}
