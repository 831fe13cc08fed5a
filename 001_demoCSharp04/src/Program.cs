/*
 * Runs a single Form1 as the main window, and the program ends when it closes.
 */
using System;
using System.Windows.Forms;

namespace demo_CSharp04
{
    static class Program
    {
        /// <summary>
        /// 應用程式的主要進入點。
        /// </summary>
        [MTAThread]
        static void Main()
        {
            Application.Run(new Form1());
        }
    }
}
