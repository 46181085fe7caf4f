/*
 * Declares an empty Windows Forms window that inherits all its behavior from Form.
 */
using System.Windows.Forms;

namespace z8094_02
{
    public class Form1 : Form
    {
    }
}
