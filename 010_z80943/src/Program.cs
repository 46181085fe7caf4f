using System;
using System.Windows.Forms;
using Z_8094_3vb;

namespace z8094_3
{
	internal static class Program
	{
		/// <summary>
		///  The main entry point for the application.
		/// </summary>
		[MTAThread]
		static void Main()
		{
			// Blocks in the message loop until Form1 closes; then Main returns.
			Application.Run(new Form1());
		}
	}
}
