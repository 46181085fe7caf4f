/*
 * Declares a Windows Forms window class that adds nothing beyond what Form provides.
 */
using System.Windows.Forms;

namespace z8094_4
{
    public class Form1 : Form
    {
    }
}
