using System.Windows.Forms;
using System.IO.Ports;

using ZedGraph;


namespace HD9008
{
    public partial class Form1 : Form
    {
  
    }
}
