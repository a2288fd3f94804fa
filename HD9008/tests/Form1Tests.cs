/*
 * Drives Form1 without a user by reaching its private fields and event handlers through
 * reflection, then reads the command lines it queues in listBox1. Dialogs are closed by UI timers
 * that poll Application.OpenForms while a modal loop is running. Each test starts from English
 * texts, and tests run one at a time because they share Globals and the open-form list. The final
 * test talks to a transmitter over a serial port and waits by pumping messages.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Text.RegularExpressions;
using System.Threading;
using System.Windows.Forms;
using HD9008;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace HD9008.Tests
{
    public class Form1Tests
    {
        /// <summary>
        /// Every Form1 control, field and handler used here is a private instance member.
        /// </summary>
        const BindingFlags Priv = BindingFlags.NonPublic | BindingFlags.Instance;

        /// <summary>
        /// xUnit builds a new instance for each test, so every test starts with Language ENG and
        /// English texts loaded.
        /// </summary>
        public Form1Tests()
        {
            Globals.Language = "ENG";
            Dizionario.CaricaLabel();
        }

        static T Campo<T>(Form1 f, string nome) => (T)typeof(Form1).GetField(nome, Priv).GetValue(f);
        static void Imposta(Form1 f, string nome, object v) => typeof(Form1).GetField(nome, Priv).SetValue(f, v);
        /// <summary>
        /// The handler is invoked with a null sender and the given event args, or EventArgs.Empty
        /// when none are passed.
        /// </summary>
        static void Premi(Form1 f, string h, EventArgs e = null) => typeof(Form1).GetMethod(h, Priv).Invoke(f, new object[] { null, e ?? EventArgs.Empty });
        static void Valore(Form1 f, string nome, decimal v) => Campo<NumericUpDown>(f, nome).Value = v;
        static void Scegli(Form1 f, string radio) => Campo<RadioButton>(f, radio).Checked = true;

        /// <summary>
        /// Clearing the list after reading it means each call returns only the lines queued since
        /// the previous call.
        /// </summary>
        static string[] Coda(Form1 f)
        {
            var l = Campo<ListBox>(f, "listBox1");
            var c = l.Items.Cast<object>().Select(o => o.ToString()).ToArray();
            l.Items.Clear();
            return c;
        }

        // Chiude la prima finestra che soddisfa quale (es. un MessageBox aperto) e ne restituisce il titolo.
        static Func<string> ChiudiQuando(Func<Form, bool> quale)
        {
            string titolo = null;
            // A Forms timer ticks on the UI thread, and a modal MessageBox pumps messages, so Tick
            // can run while the box is open and the caller is blocked.
            var t = new System.Windows.Forms.Timer { Interval = 200 };
            t.Tick += delegate
            {
                var f = Application.OpenForms.Cast<Form>().FirstOrDefault(quale);
                // The timer stops only after it finds and closes a matching form; the returned
                // function yields null until then.
                if (f != null) { t.Stop(); titolo = f.Text; f.Close(); }
            };
            t.Start();
            return () => titolo;
        }

        /// <summary>
        /// A form is matched when the name of its runtime type contains MessageBox.
        /// </summary>
        static Func<string> ChiudiMessageBox() => ChiudiQuando(f => f.GetType().Name.Contains("MessageBox"));

        [Fact]
        public void Main_carica_la_lingua_e_apre_Form1()
        {
            // Case one passes ITA and expects the Italian Connect caption; case two passes no
            // arguments and expects the English default.
            foreach (var (args, lingua, connetti) in new[] { (new[] { "ITA" }, "ITA", "Connetti"), (new string[0], "ENG", "Connect") })
            {
                string bottone = null;
                var t = new System.Windows.Forms.Timer { Interval = 500 };
                t.Tick += delegate
                {
                    var f = Application.OpenForms.OfType<Form1>().FirstOrDefault();
                    // Application.Run inside Main blocks until Form1 closes, so this timer reads
                    // the caption and then closes the form to let Invoke return.
                    if (f != null) { t.Stop(); bottone = Campo<Button>(f, "button1").Text; f.Close(); }
                };
                t.Start();
                // Main is private static, so it is found with NonPublic | Static and invoked with
                // the args array as its single parameter.
                typeof(Form1).Assembly.GetType("HD9008.Program").GetMethod("Main", BindingFlags.NonPublic | BindingFlags.Static).Invoke(null, new object[] { args });
                Assert.Equal(lingua, Globals.Language);
                Assert.Equal(connetti, bottone);
            }
        }

        [Fact]
        public void Comandi_di_calibrazione_accodano_la_riga_esatta()
        {
            var f = new Form1();
            foreach (var h in new[] { "button57_Click", "button59_Click", "button60_Click", "button61_Click", "button78_Click", "button79_Click", "button80_Click", "button81_Click", "button85_Click" })
            {
                Premi(f, h);
            }
            // Nine buttons queue nine lines in click order, one fixed command each.
            Assert.Equal(new[] { "GFt4", "GFt20", "GFr4", "GFr20", "FD", "FE", "FF", "FG", "GI" }, Coda(f));
            Assert.Equal(3, Campo<int>(f, "cnt_abilita_panel_comandi"));
            Assert.True(Campo<bool>(f, "fg_enable_New_request"));

            // Pressing Return in spinners 7 to 10 queues the four GF commands, while the A key
            // queues nothing.
            foreach (var k in new[] { Keys.Return, Keys.A })
            {
                for (int n = 7; n <= 10; n++)
                {
                    Premi(f, "numericUpDown" + n + "_KeyDown", new KeyEventArgs(k));
                }
            }
            Assert.Equal(new[] { "GFt4", "GFt20", "GFr4", "GFr20" }, Coda(f));

            Premi(f, "button83_Click");
            Premi(f, "button82_Click");
            Premi(f, "button84_Click");
            var c = Coda(f);
            // Buttons 83, 82 and 84 queue points O5, O6 and O7, in that order.
            Assert.Equal(new[] { "O5", "O6", "O7" }, c.Select(s => s.Substring(0, 2)));
            // After the O comes the point digit, then the 12-digit yyMMddHHmmss timestamp, which
            // makes 13 digits in all.
            Assert.All(c, s => Assert.Matches(new Regex(@"^O\d{13}$"), s));
            var ora = DateTime.ParseExact(c[0].Substring(2), "yyMMddHHmmss", null);
            // The parsed timestamp must lie within the last 60 seconds, so it was taken from the
            // clock at click time.
            Assert.InRange((DateTime.Now - ora).TotalSeconds, 0, 60);
        }

        [Fact]
        public void Temperature_e_punto_di_rugiada_in_esadecimale_a_16_bit()
        {
            var f = new Form1();
            Valore(f, "numericUpDown16", -20.5m);
            Valore(f, "numericUpDown15", 80m);
            Premi(f, "button86_Click");
            Premi(f, "button87_Click");
            Premi(f, "button32_Click_1");
            // Each value is sent in tenths of a degree as 16-bit two's complement hex: -20.5 gives
            // -205, which is FF33, and 80 gives 800, which is 0320. The three clicks together
            // queue four lines.
            Assert.Equal(new[] { "O8FF33", "O90320", "OAFF33", "OB0320" }, Coda(f));
            Assert.Equal(8, Campo<int>(f, "cnt_abilita_panel_comandi"));

            // Ampiezza di 25 gradi esatti: accettata.
            Valore(f, "numericUpDown16", 0m);
            Valore(f, "numericUpDown15", 25m);
            Premi(f, "button86_Click");
            // Zero gives 0000, and a span of exactly 25 passes the check.
            Assert.Equal(new[] { "O80000" }, Coda(f));
        }

        [Fact]
        public void Ampiezza_sotto_25_gradi_non_accoda_e_ripristina_i_limiti()
        {
            var f = new Form1();
            foreach (var h in new[] { "button86_Click", "button87_Click", "button32_Click_1" })
            {
                // The spinners are set again on each pass because the rejected click resets them.
                Valore(f, "numericUpDown16", 10m);
                // A span of 24.9 degrees is below 25, so each of the three handlers must reject
                // it.
                Valore(f, "numericUpDown15", 34.9m);
                var titolo = ChiudiMessageBox();
                Premi(f, h);
                // The rejection shows a message box titled with text 46.
                Assert.Equal(Globals.StringaTesto[46], titolo());
                Assert.Empty(Coda(f));
                // After the rejection the limits go back to -40 and 150.
                Assert.Equal(-40m, Campo<NumericUpDown>(f, "numericUpDown16").Value);
                Assert.Equal(150m, Campo<NumericUpDown>(f, "numericUpDown15").Value);
            }
        }

        [Fact]
        public void Display_e_unita_secondo_modello_e_radio()
        {
            var f = new Form1();
            // Each row pairs a model code with a display radio button and the expected U command.
            // A radio from the other family, or an unknown code, queues nothing.
            foreach (var (codice, radio, atteso) in new[] {
                ("HD48_17_TL", "radioButton1", "U3"), ("HD49_17ETL", "radioButton2", "U4"), ("HD48_17EW_", "radioButton3", "U5"),
                ("HD48_77_TL", "radioButton4", "U3"), ("HD49_77ETL", "radioButton5", "U6"), ("HD48_77_W_", "radioButton6", "U7"),
                ("HD48_17_TL", "radioButton5", null), ("HD48_77_TL", "radioButton2", null), ("XXXX", "radioButton1", null) })
            {
                Imposta(f, "codiceStrumento", codice);
                Scegli(f, radio);
                Premi(f, "button5_Click_2");
                Assert.Equal(atteso == null ? new string[0] : new[] { atteso }, Coda(f));
            }

            // Radio buttons 7 and 8 select the unit commands U0 and U1.
            Scegli(f, "radioButton7");
            Premi(f, "button77_Click");
            Scegli(f, "radioButton8");
            Premi(f, "button77_Click");
            Assert.Equal(new[] { "U0", "U1" }, Coda(f));
        }

        [Fact]
        public void Numero_di_serie_e_passo()
        {
            var f = new Form1();
            Valore(f, "numericUpDown17", 305419896m);
            Premi(f, "button33_Click_1");
            // 305419896 is hex 12345678, so GN is followed by exactly eight hex digits.
            Assert.Equal(new[] { "GN12345678" }, Coda(f));
            Assert.Equal(8, Campo<int>(f, "cnt_abilita_panel_comandi"));

            Valore(f, "numericUpDown18", 5m);
            Premi(f, "button86_Click_1");
            // Button86_Click_1 subtracts the step in spinner 18 from the serial number: 305419896
            // - 5 = 305419891.
            Assert.Equal(305419891m, Campo<NumericUpDown>(f, "numericUpDown17").Value);

            // A step past zero stops at the spinner's minimum.
            Valore(f, "numericUpDown17", 3m);
            Premi(f, "button86_Click_1");
            Assert.Equal(0m, Campo<NumericUpDown>(f, "numericUpDown17").Value);
        }

        [Fact]
        public void Confronta_colora_di_rosso_solo_le_celle_diverse()
        {
            var f = new Form1();
            var g1 = Campo<DataGridView>(f, "dataGridView1");
            var g2 = Campo<DataGridView>(f, "dataGridView2");
            foreach (var v in new[] { "10", "20", "30" }) g1.Rows.Add(v);
            foreach (var v in new[] { "10", "21" }) g2.Rows.Add(v);

            // Numero di righe diverso: nessun confronto.
            Premi(f, "toolStripButton5_Click_1");
            // With three rows against two, no cell gets a ForeColor, so every style color stays
            // empty.
            Assert.All(g1.Rows.Cast<DataGridViewRow>(), r => Assert.True(r.Cells[0].Style.ForeColor.IsEmpty));

            g2.Rows.Add("30");
            // The form is shown and tab 3 selected so that the grid can be invalidated and the
            // repaint seen.
            f.Show();
            Campo<TabControl>(f, "tabControl1").SelectedIndex = 3;
            var ridisegnata = false;
            g1.Invalidated += delegate { ridisegnata = true; };
            Premi(f, "toolStripButton5_Click_1");
            Assert.True(ridisegnata);
            // Only the middle row differs (20 against 21), so it turns red and the rows on either
            // side turn black.
            Assert.Equal(new[] { "Black", "Red", "Black" }, g1.Rows.Cast<DataGridViewRow>().Take(3).Select(r => r.Cells[0].Style.ForeColor.Name));
            f.Close();
        }

        [Fact]
        public void CaricaLabel_per_ogni_lingua()
        {
            var testi = new[] { "ITA", "ENG", "TED", "SPA", "FRA", "POR", "BRA" }.Select(l =>
            {
                Globals.Language = l;
                Dizionario.CaricaLabel();
                Assert.Equal(l, Globals.Language);
                // Every one of the 193 entries must be non-empty in each language, except index
                // 71.
                Assert.All(Enumerable.Range(0, 193).Where(i => i != 71), i => Assert.False(string.IsNullOrEmpty(Globals.StringaTesto[i]), l + " " + i));
                return Globals.StringaTesto[48];
            }).ToArray();
            // Entry 48 is the Connect button caption, which tells Italian from English.
            Assert.Equal("Connetti", testi[0]);
            Assert.Equal("Connect", testi[1]);

            Globals.Language = "ITA BRA";
            Dizionario.CaricaLabel();
            // With a two-word value, the language becomes BRA, the second word.
            Assert.Equal("BRA", Globals.Language);

            Globals.Language = "ITA";
            Dizionario.CaricaLabel();
            Globals.Language = "XYZ";
            Dizionario.CaricaLabel();
            Assert.Equal("XYZ", Globals.Language);
            // An unknown code is kept as the language, but the texts loaded for ITA stay in the
            // table.
            Assert.Equal("Connetti", Globals.StringaTesto[48]);
        }

        [Fact]
        public void Menu_Help_apre_informazioni_licenza_e_manuale()
        {
            var f = new Form1();
            // With ITA set, the license form is still expected to show the English file's text.
            Globals.Language = "ITA";
            Premi(f, "toolStripMenuItem2_Click");
            Premi(f, "toolStripMenuItem3_Click");
            Premi(f, "toolStripMenuItem1_Click");
            // The forms are captured once so that the finally block can close every one of them
            // even when an assertion fails.
            var aperte = Application.OpenForms.Cast<Form>().ToArray();
            try
            {
                var about = aperte.OfType<AboutBox1>().Single();
                Assert.StartsWith(Globals.StringaTesto[119], about.Text);
                Assert.Contains(about.Controls.OfType<TextBox>(), t => t.Text == Globals.StringaTesto[103]);

                var licenza = aperte.OfType<FormLicenza>().Single();
                Assert.Equal(Globals.StringaTesto[104], licenza.Text);
                var testo = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "License_ENG.txt"));
                Assert.Equal(testo, licenza.Controls.OfType<TextBox>().Single().Text);

                Assert.Single(aperte.OfType<HD48TCAL.FormHelpView>());
            }
            finally
            {
                foreach (var a in aperte) a.Close();
            }
        }

        /// <summary>
        /// Pumps UI messages every 20 ms for up to 10 seconds, so timers and serial handlers on the
        /// UI thread keep running. It then asserts the condition one last time.
        /// </summary>
        static void Attendi(Func<bool> condizione)
        {
            var fine = DateTime.Now.AddSeconds(10);
            while (!condizione() && DateTime.Now < fine) { Application.DoEvents(); Thread.Sleep(20); }
            Assert.True(condizione());
        }

        [Fact]
        public void Porta_che_non_si_apre_resta_scollegata()
        {
            var f = new Form1();
            // A port path that cannot be opened.
            Campo<ComboBox>(f, "comboBox1").Text = "/dev/nessuna-porta";
            var titolo = ChiudiMessageBox();
            Premi(f, "button1_Click");
            Assert.Equal(Globals.StringaTesto[46], titolo());
            // A failed open leaves the disconnected status (text 41) and keeps the Connect caption
            // (text 48).
            Assert.Equal(Globals.StringaTesto[41], Campo<Label>(f, "label1").Text);
            Assert.Equal(Globals.StringaTesto[48], Campo<Button>(f, "button1").Text);
        }

        // Richiede stubs/transmitter.sh e LD_PRELOAD=stubs/bin/libmodemlines.so nel processo dei test.
        [Fact]
        public void Collegamento_con_il_trasmettitore()
        {
            var stubs = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/"));
            var avvio = Process.Start(new ProcessStartInfo("bash", stubs + "transmitter.sh HD48_17_TL hd9008") { UseShellExecute = false, RedirectStandardOutput = true });
            // The last line the script prints is taken as the port path for Form1.
            string porta = avvio.StandardOutput.ReadToEnd().Trim().Split('\n').Last();
            avvio.WaitForExit();
            // The script writes the PIDs of its processes here so they can be killed later.
            var pids = File.ReadAllLines("/tmp/hd9008.pids").Select(int.Parse).ToArray();
            var f = new Form1();
            try
            {
                f.Show();
                Campo<ComboBox>(f, "comboBox1").Text = porta;
                Premi(f, "button1_Click");
                Assert.Equal(Globals.StringaTesto[57] + " " + porta, Campo<Label>(f, "label1").Text);
                Assert.Equal(Globals.StringaTesto[47], Campo<Button>(f, "button1").Text);

                var pannello = Campo<TabPage>(f, "tabPage1");
                var coda = Campo<ListBox>(f, "listBox1");
                Premi(f, "button85_Click");
                Premi(f, "button57_Click");
                // The panel is disabled while queued commands are in flight and is enabled again
                // once the queue is empty, so the test waits for both states.
                Attendi(() => !pannello.Enabled);
                Attendi(() => coda.Items.Count == 0 && pannello.Enabled);
                Assert.Equal("HD48_17_TL", Campo<string>(f, "codiceStrumento"));
                Assert.Equal("HD48_17_TL", Campo<Label>(f, "label3").Text);
                Assert.Equal("GFt4 -> OK", Campo<Label>(f, "label2").Text);
                Assert.False(Campo<bool>(f, "fg_enable_New_request"));
                // The transmitter log shows that connecting sent GI before the queued GFt4.
                Assert.Equal(new[] { "GI", "GFt4" }, File.ReadAllLines("/tmp/hd9008.log"));

                // Trasmettitore spento: nessuna risposta, messaggio e scollegamento.
                Process.GetProcessById(pids[1]).Kill();
                var titolo = ChiudiMessageBox();
                Premi(f, "button78_Click");
                // The message box only opens after the missing reply, so the test waits for the
                // timer to report a title.
                Attendi(() => titolo() != null);
                Assert.Equal(Globals.StringaTesto[46], titolo());
                Assert.Equal(Globals.StringaTesto[41], Campo<Label>(f, "label1").Text);
                // FD is still queued because it was never answered.
                Assert.Equal(new[] { "FD" }, Coda(f));
            }
            finally
            {
                f.Close();
                // Processes that have already exited throw when looked up or killed, so those
                // errors are ignored.
                foreach (var pid in pids) { try { Process.GetProcessById(pid).Kill(); } catch (SystemException) { } }
            }
        }
    }
}
