using ZedGraph;

namespace HD9008
{
    public partial class Form1 : global::System.Windows.Forms.Form
    {
        private const string HD48_17_TL = "HD48_17_TL";
        private const string HD48_77_TL = "HD48_77_TL";
        private const string HD48V17_TL = "HD48V17_TL";
        private const string HD48V77_TL = "HD48V77_TL";

        private const string HD48_17ETL = "HD48_17ETL";
        private const string HD48_77ETL = "HD48_77ETL";
        private const string HD48V17ETL = "HD48V17ETL";
        private const string HD48V77ETL = "HD48V77ETL";

        private const string HD48_17_W_ = "HD48_17_W_";
        private const string HD48_17EW_ = "HD48_17EW_";
        private const string HD48_77_W_ = "HD48_77_W_";

        private const string HD49_01_TL = "HD49_01_TL";
        private const string HD49_17_TL = "HD49_17_TL";
        private const string HD49_77_TL = "HD49_77_TL";

        private const string HD49_01ETL = "HD49_01ETL";
        private const string HD49_17ETL = "HD49_17ETL";
        private const string HD49_77ETL = "HD49_77ETL";

        bool fg_Monitor_Run;
        string codiceStrumento;
        private global::System.Windows.Forms.ListBox listBox1;
        private global::System.Windows.Forms.NumericUpDown numericUpDown1;
        private global::System.Windows.Forms.NumericUpDown numericUpDown2;
        private global::System.Windows.Forms.DataGridView dataGridView1;
        private global::System.Windows.Forms.DataGridView dataGridView2;
        private global::System.Windows.Forms.RadioButton radioButton7;
        private global::System.Windows.Forms.RadioButton radioButton4;
        private global::System.Windows.Forms.RadioButton radioButton5;
        private global::System.Windows.Forms.RadioButton radioButton6;
        private global::System.Windows.Forms.RadioButton radioButton3;
        private global::System.Windows.Forms.RadioButton radioButton2;
        private global::System.Windows.Forms.RadioButton radioButton1;
        private global::System.Windows.Forms.NumericUpDown numericUpDown15;
        private global::System.Windows.Forms.NumericUpDown numericUpDown16;
        private global::System.Windows.Forms.NumericUpDown numericUpDown17;
        private global::System.Windows.Forms.NumericUpDown numericUpDown18;

        /// <summary> 
        /// Variabile di progettazione necessaria.
        /// </summary>
        private global::System.ComponentModel.IContainer components = null;

        bool fg_enable_New_request;
        int cnt_abilita_panel_comandi;

        void ConfrontaLista()
        {
            for (int i = 0; i < dataGridView1.Rows.Count - 1; i++)
            {
                if (dataGridView1.Rows[i].Cells[0].Value.ToString() == dataGridView2.Rows[i].Cells[0].Value.ToString())
                {
                    dataGridView1.Rows[i].Cells[0].Style.ForeColor = System.Drawing.Color.Black;
                }
                else
                {
                    dataGridView1.Rows[i].Cells[0].Style.ForeColor = System.Drawing.Color.Red;
                }
            }
        }

        /// <summary>
        /// Pulisce le risorse in uso.
        /// </summary>
        /// <param name="disposing">ha valore true se le risorse gestite devono essere eliminate, false in caso contrario.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void toolStripButton5_Click_1(object sender, System.EventArgs e)
        {
            if (dataGridView1.Rows.Count == dataGridView2.Rows.Count && dataGridView1.Rows.Count > 1)
            {                                
                ConfrontaLista();
            }
        }

        void setGFr4()
        {
            if (fg_Monitor_Run)
            {
                fg_Monitor_Run = false;
            }

            listBox1.Items.Add("GFr4");
            fg_enable_New_request = true;
        }

        private void numericUpDown9_KeyDown(object sender, System.Windows.Forms.KeyEventArgs e)
        {
            if (e.KeyValue == System.Convert.ToInt16(System.Windows.Forms.Keys.Return))
            {
                setGFr4();
            }
        }

        private void button60_Click(object sender, System.EventArgs e)
        {
            setGFr4();
        }

        void setGFr20()
        {
            if (fg_Monitor_Run)
            {
                fg_Monitor_Run = false;
            }

            listBox1.Items.Add("GFr20");
            fg_enable_New_request = true;
        }

        private void numericUpDown10_KeyDown(object sender, System.Windows.Forms.KeyEventArgs e)
        {
            if (e.KeyValue == System.Convert.ToInt16(System.Windows.Forms.Keys.Return))
            {
                setGFr20();
            }
        }

        private void button61_Click(object sender, System.EventArgs e)
        {
            setGFr20();
        }

        void GFt4()
        {
            if (fg_Monitor_Run)
            {
                fg_Monitor_Run = false;
            }

            listBox1.Items.Add("GFt4");
            fg_enable_New_request = true;
        }

        private void button57_Click(object sender, System.EventArgs e)
        {
            GFt4();
        }

        private void numericUpDown7_KeyDown(object sender, System.Windows.Forms.KeyEventArgs e)
        {
            if (e.KeyValue == System.Convert.ToInt16(System.Windows.Forms.Keys.Return))
            {
                GFt4();
            }
        }

        void GFt20()
        {
            if (fg_Monitor_Run)
            {
                fg_Monitor_Run = false;
            }

            listBox1.Items.Add("GFt20");
            fg_enable_New_request = true;
        }

        private void numericUpDown8_KeyDown(object sender, System.Windows.Forms.KeyEventArgs e)
        {
            if (e.KeyValue == System.Convert.ToInt16(System.Windows.Forms.Keys.Return))
            {
                GFt20();
            }
        }

        private void button59_Click(object sender, System.EventArgs e)
        {
            GFt20();
        }

        private void button5_Click_2(object sender, System.EventArgs e)
        {
            switch (codiceStrumento)
            {
                case HD48_17_TL:
                case HD48V17_TL:
                case HD49_01_TL:
                case HD49_17_TL:
                case HD48_17ETL:
                case HD48V17ETL:
                case HD49_01ETL:
                case HD49_17ETL:
                case HD48_17_W_:
                case HD48_17EW_:
                    if (radioButton1.Checked)
                    {
                        listBox1.Items.Add("U3");
                        fg_enable_New_request = true;
                    }
                    else if (radioButton2.Checked)
                    {
                        listBox1.Items.Add("U4");
                        fg_enable_New_request = true;
                    }
                    else if (radioButton3.Checked)
                    {
                        listBox1.Items.Add("U5");
                        fg_enable_New_request = true;
                    }
                    break;

                case HD49_77_TL:
                case HD48_77_TL:
                case HD48V77_TL:
                case HD49_77ETL:
                case HD48_77ETL:
                case HD48V77ETL:
                case HD48_77_W_:
                    if (radioButton4.Checked)
                    {
                        listBox1.Items.Add("U3");
                        fg_enable_New_request = true;
                    }
                    else if (radioButton5.Checked)
                    {
                        listBox1.Items.Add("U6");
                        fg_enable_New_request = true;
                    }
                    else if (radioButton6.Checked)
                    {
                        listBox1.Items.Add("U7");
                        fg_enable_New_request = true;
                    }
                    break;

                default:
                    break;
            }
        }

        private void button77_Click(object sender, System.EventArgs e)
        {
            // Aggiunge l'uscita scelta alla lista dei comandi.
            if (radioButton7.Checked)
            {
                listBox1.Items.Add("U0");
            }
            else
            {
                listBox1.Items.Add("U1");
            }
            
            fg_enable_New_request = true;
        }

        private void button78_Click(object sender, System.EventArgs e)
        {
            listBox1.Items.Add("FD");
            fg_enable_New_request = true;
        }

        private void button79_Click(object sender, System.EventArgs e)
        {
            listBox1.Items.Add("FE");
            fg_enable_New_request = true;
        }

        private void button80_Click(object sender, System.EventArgs e)
        {
            listBox1.Items.Add("FF");
            fg_enable_New_request = true;
        }

        private void button81_Click(object sender, System.EventArgs e)
        {
            listBox1.Items.Add("FG");
            fg_enable_New_request = true;
        }

        private void button83_Click(object sender, System.EventArgs e)
        {
            if (fg_Monitor_Run)
            {
                fg_Monitor_Run = false;
            }

            listBox1.Items.Add("O5" + FormattazioneOrologio());
            fg_enable_New_request = true;
        }

        private void button82_Click(object sender, System.EventArgs e)
        {
            if (fg_Monitor_Run)
            {
                fg_Monitor_Run = false;
            }

            listBox1.Items.Add("O6" + FormattazioneOrologio());
            fg_enable_New_request = true;
        }

        private void button84_Click(object sender, System.EventArgs e)
        {
            if (fg_Monitor_Run)
            {
                fg_Monitor_Run = false;
            }

            listBox1.Items.Add("O7" + FormattazioneOrologio());
            fg_enable_New_request = true;
        }

        private void toolStripMenuItem2_Click(object sender, System.EventArgs e)
        {
            var a = new AboutBox1();
            a.Show();
        }

        private void toolStripMenuItem3_Click(object sender, System.EventArgs e)
        {
            var f = new FormLicenza();
            f.Show();
        }

        private void toolStripMenuItem1_Click(object sender, System.EventArgs e)
        {
            FormHelpView Form4 = new FormHelpView();
            Form4.Show();
        }

        private void button86_Click(object sender, System.EventArgs e)
        {
            string cdcCmd = "";
            int fltVal;

            if (!controlloValoriInseriti(numericUpDown16.Value, numericUpDown15.Value))
            {
                System.Windows.Forms.MessageBox.Show(Globals.StringaTesto[121], Globals.StringaTesto[46],
                                         System.Windows.Forms.MessageBoxButtons.OK,
                                         System.Windows.Forms.MessageBoxIcon.Warning);
                numericUpDown16.Value = numericUpDown16.Minimum;
                numericUpDown15.Value = numericUpDown15.Maximum;

                return;
            }

            if (fg_Monitor_Run)
            {
                fg_Monitor_Run = false;
            }

            fltVal = System.Convert.ToInt16(numericUpDown16.Value * 10);

            if (fltVal < 0)
            {
                cdcCmd = fltVal.ToString("X");
                cdcCmd = cdcCmd.Substring(4);
            }
            else
            {
                cdcCmd = fltVal.ToString("X4");
            }

            cnt_abilita_panel_comandi = 8;
            listBox1.Items.Add("O8" + cdcCmd);
            fg_enable_New_request = true;
        }

        private void button87_Click(object sender, System.EventArgs e)
        {
            string cdcCmd = "";
            int fltVal;

            if (!controlloValoriInseriti(numericUpDown16.Value, numericUpDown15.Value))
            {
                System.Windows.Forms.MessageBox.Show(Globals.StringaTesto[121], Globals.StringaTesto[46],
                                         System.Windows.Forms.MessageBoxButtons.OK,
                                         System.Windows.Forms.MessageBoxIcon.Warning);
                numericUpDown16.Value = numericUpDown16.Minimum;
                numericUpDown15.Value = numericUpDown15.Maximum;

                return;
            }

            if (fg_Monitor_Run)
            {
                fg_Monitor_Run = false;
            }

            fltVal = System.Convert.ToInt16(numericUpDown15.Value * 10);

            if (fltVal < 0)
            {
                cdcCmd = fltVal.ToString("X");
                cdcCmd = cdcCmd.Substring(4);
            }
            else
            {
                cdcCmd = fltVal.ToString("X4");
            }

            cnt_abilita_panel_comandi = 8;
            listBox1.Items.Add("O9" + cdcCmd);
            fg_enable_New_request = true;
        }

        private void button85_Click(object sender, System.EventArgs e)
        {
            if (fg_Monitor_Run)
            {
                fg_Monitor_Run = false;
            }

            cnt_abilita_panel_comandi = 3;
            listBox1.Items.Add("GI");
            fg_enable_New_request = true;
        }

        private void button32_Click_1(object sender, System.EventArgs e)
        {
            if (!controlloValoriInseriti(numericUpDown16.Value, numericUpDown15.Value))
            {
                System.Windows.Forms.MessageBox.Show(Globals.StringaTesto[121], Globals.StringaTesto[46],
                                         System.Windows.Forms.MessageBoxButtons.OK,
                                         System.Windows.Forms.MessageBoxIcon.Warning);
                numericUpDown16.Value = numericUpDown1.Minimum;
                numericUpDown15.Value = numericUpDown2.Maximum;

                return;
            }

            if (fg_Monitor_Run)
            {
                fg_Monitor_Run = false;
            }

            int cTemp;
            int cUmidRel;
            cTemp = System.Convert.ToInt16(numericUpDown16.Value * 10);
            cUmidRel = System.Convert.ToInt16(numericUpDown15.Value * 10);
            impostaValoriDewPoint(cTemp, cUmidRel);
        }

        private void button33_Click_1(object sender, System.EventArgs e)
        {
            string cdcCmd = "";
            ulong ulVal;

            ulVal = System.Convert.ToUInt64(numericUpDown17.Value);
            cdcCmd = ulVal.ToString("X8");

            cnt_abilita_panel_comandi = 8;
            listBox1.Items.Add("GN" + cdcCmd);
            fg_enable_New_request = true;
        }

        private void button86_Click_1(object sender, System.EventArgs e)
        {
            numericUpDown17.Value -= numericUpDown18.Value;
        }

        private void tabControl1_SelectedIndexChanged(object sender, System.EventArgs e)
        {
        }
    }
}
