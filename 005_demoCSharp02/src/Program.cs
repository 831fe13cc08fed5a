using System;
using System.Windows.Forms;

namespace demo_CSharp02
{
    static class Program
    {
        /// <summary>
        /// The main entry point for the application.
        /// </summary>
        [MTAThread]
        static void Main()
        {
            // Blocks until the form closes, and then the program ends.
            Application.Run(new Form1());
        }
    }
}
