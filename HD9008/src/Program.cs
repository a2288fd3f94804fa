using System;
using System.Windows.Forms;

namespace HD9008
{
    static class Program
    {
        /// <summary>
        /// Punto di ingresso: lingua dal primo argomento (ENG se manca), testi, finestra principale.
        /// </summary>
        [STAThread]
        static void Main(string[] args)
        {
            Globals.Language = args.Length > 0 ? args[0] : "ENG";
            Dizionario.CaricaLabel();
            Application.EnableVisualStyles();
            Application.Run(new Form1());
        }
    }
}
