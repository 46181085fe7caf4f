/*
 * Starts the program by showing Form1 and running its message loop.
 */
using QuickerNet.Utility;
using System;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace z8094_02
{
    static class Program
    {
        /// <summary>
        /// 应用程序的主入口点。
        /// </summary>
        [MTAThread]
        static void Main()
        {
            // Blocks until Form1 closes, then Main returns.
            Application.Run(new Form1());
        }
    }
}
