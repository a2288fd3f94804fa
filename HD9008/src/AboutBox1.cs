/*
 * Builds a fixed-size About dialog entirely in code: a label with product name and version, a
 * read-only scrolling description box, and an OK button that closes it. All visible text except
 * the button caption comes from the shared text table, so that table should be loaded first, or
 * those parts come out empty.
 */
using System.Windows.Forms;

namespace HD9008
{
    class AboutBox1 : Form
    {
        public AboutBox1()
        {
            var labelProdotto = new Label();
            var textBoxDescrizione = new TextBox();
            var okButton = new Button();

            labelProdotto.Location = new System.Drawing.Point(12, 12);
            labelProdotto.Size = new System.Drawing.Size(560, 20);
            // The label reads as the product name, three spaces, text 120, a space, then the
            // version string.
            labelProdotto.Text = Application.ProductName + "   " + Globals.StringaTesto[120] + " " + Application.ProductVersion;
            textBoxDescrizione.Location = new System.Drawing.Point(12, 40);
            textBoxDescrizione.Size = new System.Drawing.Size(560, 300);
            textBoxDescrizione.Multiline = true;
            textBoxDescrizione.ReadOnly = true;
            textBoxDescrizione.ScrollBars = ScrollBars.Vertical;
            textBoxDescrizione.Text = Globals.StringaTesto[103];
            okButton.Location = new System.Drawing.Point(497, 350);
            okButton.Text = "OK";
            okButton.Click += delegate { Close(); };

            this.ClientSize = new System.Drawing.Size(584, 385);
            this.Controls.Add(labelProdotto);
            this.Controls.Add(textBoxDescrizione);
            this.Controls.Add(okButton);
            // AcceptButton lets Enter trigger the same Close as clicking OK.
            this.AcceptButton = okButton;
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.StartPosition = FormStartPosition.CenterParent;
            this.Text = Globals.StringaTesto[119] + " " + Application.ProductName;
        }
    }
}
