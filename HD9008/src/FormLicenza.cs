/*
 * Shows the license in a read-only text box that fills a 640×400 window. The text is read from
 * License_<Language>.txt in the application folder, and falls back to License_ENG.txt when that
 * file is missing.
 */
using System.IO;
using System.Windows.Forms;

namespace HD9008
{
    class FormLicenza : Form
    {
        public FormLicenza()
        {
            var textBox1 = new TextBox();
            string file = Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "License_" + Globals.Language + ".txt");
            if (!File.Exists(file))
            {
                file = Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "License_ENG.txt");
            }

            textBox1.Dock = DockStyle.Fill;
            textBox1.Multiline = true;
            textBox1.ReadOnly = true;
            textBox1.ScrollBars = ScrollBars.Vertical;
            // File.ReadAllText throws if the English fallback is missing too.
            textBox1.Text = File.ReadAllText(file);

            this.ClientSize = new System.Drawing.Size(640, 400);
            this.Controls.Add(textBox1);
            this.Text = Globals.StringaTesto[104];
        }
    }
}
