using System.IO.Ports;
using System.Timers;
using System.Windows.Forms;

namespace HD9008
{
    public partial class Form1 : Form
    {
    }
}
