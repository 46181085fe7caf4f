/*
 * Starts the Windows Forms message loop with Form1 as main window.
 */
using System;
using System.Windows.Forms;

namespace z8094_4
{
    internal static class Program
    {
        [MTAThread]
        static void Main()
        {
            // Blocks until Form1 closes, then Main returns and the process ends.
            Application.Run(new Form1());
        }
    }
}
