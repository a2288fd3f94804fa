/*
 * Builds the form in a fixed order. The designer first creates the controls, then every caption is
 * filled from Globals.StringaTesto by index, and finally the serial link and polling timer are set
 * up. Several captions share one index, such as 83 for both apply buttons and tabPage3.
 */
using System.Windows.Forms;
using System.IO.Ports;

using ZedGraph;


namespace HD9008
{
    public partial class Form1 : Form
    {
  
        public Form1()
        {
            // This must run first, because every assignment below needs the controls to exist.
            InitializeComponent();

            button57.Text = Globals.StringaTesto[16];
            button59.Text = Globals.StringaTesto[17];
            button60.Text = Globals.StringaTesto[18];
            button61.Text = Globals.StringaTesto[19];
            button78.Text = Globals.StringaTesto[20];
            button79.Text = Globals.StringaTesto[21];
            button80.Text = Globals.StringaTesto[24];
            button81.Text = Globals.StringaTesto[25];
            button83.Text = Globals.StringaTesto[26];
            button82.Text = Globals.StringaTesto[27];
            button84.Text = Globals.StringaTesto[28];
            button86.Text = Globals.StringaTesto[22];
            button87.Text = Globals.StringaTesto[23];
            button32.Text = Globals.StringaTesto[130];
            button85.Text = Globals.StringaTesto[34];
            button33.Text = Globals.StringaTesto[14];
            // The suffix marks this button as the one that subtracts the step value from the
            // number field.
            button88.Text = Globals.StringaTesto[85] + " -";
            groupBox1.Text = Globals.StringaTesto[10];
            radioButton1.Text = Globals.StringaTesto[2];
            radioButton2.Text = Globals.StringaTesto[3];
            radioButton3.Text = Globals.StringaTesto[4];
            radioButton4.Text = Globals.StringaTesto[5];
            radioButton5.Text = Globals.StringaTesto[6];
            radioButton6.Text = Globals.StringaTesto[7];
            button5.Text = Globals.StringaTesto[83];
            groupBox2.Text = Globals.StringaTesto[11];
            radioButton7.Text = Globals.StringaTesto[8];
            radioButton8.Text = Globals.StringaTesto[9];
            button77.Text = Globals.StringaTesto[83];
            toolStripButton5.Text = Globals.StringaTesto[191];
            Column1.HeaderText = Globals.StringaTesto[95];
            Column2.HeaderText = Globals.StringaTesto[96];
            helpToolStripMenuItem.Text = Globals.StringaTesto[99];
            toolStripMenuItem1.Text = Globals.StringaTesto[101];
            toolStripMenuItem2.Text = Globals.StringaTesto[100];
            toolStripMenuItem3.Text = Globals.StringaTesto[102];
            tabPage1.Text = Globals.StringaTesto[94];
            tabPage2.Text = Globals.StringaTesto[129];
            tabPage3.Text = Globals.StringaTesto[83];
            tabPage4.Text = Globals.StringaTesto[34];

            // This runs last. It fills the port list, sets the button and status captions, and
            // hooks the timer to the form's Load and FormClosing events.
            InizializzaCollegamento();
        }
    }
}
