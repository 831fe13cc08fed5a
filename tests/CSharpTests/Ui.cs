using System;
using System.Diagnostics;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using Xunit;

// The forms share one UI thread and the USERSHARE_FILE variable.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace CSharpTests
{
    static class Ui
    {
        // Points the stand-in at a fresh file holding these lines, and returns its path.
        public static string Share(params string[] lines)
        {
            Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture;
            string path = Path.Combine(Path.GetTempPath(), "usershare-" + Guid.NewGuid().ToString("N") + ".txt");
            if (lines.Length > 0)
                File.WriteAllLines(path, lines);
            Environment.SetEnvironmentVariable("USERSHARE_FILE", path);
            return path;
        }

        public static string[] Lines(string path)
        {
            return File.Exists(path) ? File.ReadAllLines(path) : new string[0];
        }

        // Pumps the message loop, so that the form's timer ticks, until done holds or 3 s pass.
        public static bool WaitFor(Func<bool> done)
        {
            Stopwatch watch = Stopwatch.StartNew();
            while (!done() && watch.ElapsedMilliseconds < 3000)
            {
                Application.DoEvents();
                Thread.Sleep(10);
            }
            return done();
        }

        // Clicks the button and closes the message box that the click opens; returns its text,
        // or null when none opened.
        public static string ClickAndCloseMessage(Button button)
        {
            string text = null;
            Form owner = button.FindForm();
            using (System.Windows.Forms.Timer closer = new System.Windows.Forms.Timer { Interval = 50 })
            {
                closer.Tick += delegate
                {
                    Form box = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f != owner && f.Visible);
                    if (box == null)
                        return;
                    // Mono's message box keeps its text in this field.
                    FieldInfo field = box.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic);
                    text = (string)field.GetValue(box);
                    box.Close();
                };
                closer.Start();
                button.PerformClick();
            }
            return text;
        }
    }
}
