/*
 * Starts the Windows Forms app, running Form1's message loop until that form closes.
 */
using System;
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
            Application.Run(new Form1());
        }
    }
}
