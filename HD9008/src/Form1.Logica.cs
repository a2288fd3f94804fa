/*
 * Drives the serial exchange with the instrument. Button handlers only append command strings to
 * listBox1 and set fg_enable_New_request. A 200 ms timer sends the first queued command, reads one
 * reply line and removes that item, so commands go out in order, one per tick. The reply to GI is
 * stored in codiceStrumento, which the output-selection handler switches on.
 */
using System.IO.Ports;
using System.Timers;
using System.Windows.Forms;

namespace HD9008
{
    public partial class Form1 : Form
    {
        SerialPort serialPort1 = new SerialPort("COM1", 115200, Parity.None, 8, StopBits.One);
        /// <summary>
        /// Timer period in milliseconds; cnt_abilita_panel_comandi counts these ticks.
        /// </summary>
        System.Timers.Timer timer1 = new System.Timers.Timer(200);

        void InizializzaCollegamento()
        {
            comboBox1.Items.AddRange(SerialPort.GetPortNames());
            button1.Text = Globals.StringaTesto[48];
            label1.Text = Globals.StringaTesto[41];

            // Replies end with a carriage return, so ReadLine stops there, matching the terminator
            // the timer appends to each command.
            serialPort1.NewLine = "\r";
            serialPort1.ReadTimeout = 1500;

            // Raises Elapsed on the form's UI thread, so the handler can touch controls directly.
            timer1.SynchronizingObject = this;
            timer1.Elapsed += new ElapsedEventHandler(timer1_Elapsed);
            this.Load += delegate { timer1.Start(); };
            this.FormClosing += delegate { timer1.Stop(); Disconnetti(); };
        }

        string FormattazioneOrologio()
        {
            return System.DateTime.Now.ToString("yyMMddHHmmss");
        }

        /// <summary>
        /// For example, low -20.0 and high 80.0 give 100 and pass, while low 60 and high 80 give 20
        /// and fail.
        /// </summary>
        bool controlloValoriInseriti(decimal low, decimal high)
        {
            // Ampiezza minima 25 gradi tra i due estremi (StringaTesto[121]).
            return high - low >= 25;
        }

        string codificaValore(int fltVal)
        {
            // Decimi di grado, complemento a due su 16 bit, come O8/O9.
            if (fltVal < 0)
            {
                // A negative int prints as eight hex digits, so the last four keep the low 16
                // bits: -20.0 becomes -200, then FFFFFF38, then FF38. A positive 80.0 becomes 800,
                // then 0320.
                return fltVal.ToString("X").Substring(4);
            }
            return fltVal.ToString("X4");
        }

        void impostaValoriDewPoint(int cTemp, int cUmidRel)
        {
            listBox1.Items.Add("OA" + codificaValore(cTemp));
            listBox1.Items.Add("OB" + codificaValore(cUmidRel));
            fg_enable_New_request = true;
        }

        private void button1_Click(object sender, System.EventArgs e)
        {
            // The same button connects and disconnects, depending on the port state.
            if (serialPort1.IsOpen)
            {
                Disconnetti();
                return;
            }

            try
            {
                serialPort1.PortName = comboBox1.Text;
                serialPort1.Open();
            }
            catch (System.Exception)
            {
                // Any failure to open, such as a bad name or a port already in use, leaves the
                // port closed and the captions unchanged.
                MessageBox.Show(Globals.StringaTesto[98], Globals.StringaTesto[46],
                                MessageBoxButtons.OK, MessageBoxIcon.Warning);
                return;
            }

            button1.Text = Globals.StringaTesto[47];
            label1.Text = Globals.StringaTesto[57] + " " + serialPort1.PortName;
        }

        void Disconnetti()
        {
            serialPort1.Close();
            button1.Text = Globals.StringaTesto[48];
            label1.Text = Globals.StringaTesto[41];
        }

        void timer1_Elapsed(object sender, ElapsedEventArgs e)
        {
            // The countdown runs even while disconnected. A value of 8 keeps tabs 1 to 3 disabled
            // for 8 ticks, about 1.6 s.
            if (cnt_abilita_panel_comandi > 0)
            {
                cnt_abilita_panel_comandi--;
            }
            tabPage1.Enabled = tabPage2.Enabled = tabPage3.Enabled = cnt_abilita_panel_comandi <= 0;

            if (!serialPort1.IsOpen || !fg_enable_New_request)
            {
                return;
            }

            if (listBox1.Items.Count > 0)
            {
                string cmd = listBox1.Items[0].ToString();
                string risposta;
                try
                {
                    serialPort1.Write(cmd + "\r");
                    risposta = serialPort1.ReadLine();
                }
                catch (System.TimeoutException)
                {
                    Disconnetti();
                    MessageBox.Show(Globals.StringaTesto[73], Globals.StringaTesto[46],
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning);
                    return;
                }

                label2.Text = cmd + " -> " + risposta;
                // The GI reply is the instrument code that chooses the output option set.
                if (cmd == "GI")
                {
                    codiceStrumento = risposta;
                    label3.Text = risposta;
                }
                listBox1.Items.RemoveAt(0);
            }

            if (listBox1.Items.Count == 0)
            {
                // Handlers re-arm this flag whenever they queue a command.
                fg_enable_New_request = false;
            }
        }
    }
}
