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
        private global::System.Windows.Forms.NumericUpDown numericUpDown7;
        private global::System.Windows.Forms.NumericUpDown numericUpDown8;
        private global::System.Windows.Forms.NumericUpDown numericUpDown9;
        private global::System.Windows.Forms.NumericUpDown numericUpDown10;
        private global::System.Windows.Forms.RadioButton radioButton8;
        private global::System.Windows.Forms.Button button5;
        private global::System.Windows.Forms.Button button57;
        private global::System.Windows.Forms.Button button59;
        private global::System.Windows.Forms.Button button60;
        private global::System.Windows.Forms.Button button61;
        private global::System.Windows.Forms.Button button77;
        private global::System.Windows.Forms.Button button78;
        private global::System.Windows.Forms.Button button79;
        private global::System.Windows.Forms.Button button80;
        private global::System.Windows.Forms.Button button81;
        private global::System.Windows.Forms.Button button82;
        private global::System.Windows.Forms.Button button83;
        private global::System.Windows.Forms.Button button84;
        private global::System.Windows.Forms.Button button85;
        private global::System.Windows.Forms.Button button86;
        private global::System.Windows.Forms.Button button87;
        private global::System.Windows.Forms.Button button88;
        private global::System.Windows.Forms.Button button32;
        private global::System.Windows.Forms.Button button33;
        private global::System.Windows.Forms.Button button1;
        private global::System.Windows.Forms.ComboBox comboBox1;
        private global::System.Windows.Forms.Label label1;
        private global::System.Windows.Forms.Label label2;
        private global::System.Windows.Forms.Label label3;
        private global::System.Windows.Forms.GroupBox groupBox1;
        private global::System.Windows.Forms.GroupBox groupBox2;
        private global::System.Windows.Forms.TabControl tabControl1;
        private global::System.Windows.Forms.TabPage tabPage1;
        private global::System.Windows.Forms.TabPage tabPage2;
        private global::System.Windows.Forms.TabPage tabPage3;
        private global::System.Windows.Forms.TabPage tabPage4;
        private global::System.Windows.Forms.DataGridViewTextBoxColumn Column1;
        private global::System.Windows.Forms.DataGridViewTextBoxColumn Column2;
        private global::System.Windows.Forms.ToolStrip toolStrip1;
        private global::System.Windows.Forms.ToolStripButton toolStripButton5;
        private global::System.Windows.Forms.MenuStrip menuStrip1;
        private global::System.Windows.Forms.ToolStripMenuItem helpToolStripMenuItem;
        private global::System.Windows.Forms.ToolStripMenuItem toolStripMenuItem1;
        private global::System.Windows.Forms.ToolStripMenuItem toolStripMenuItem2;
        private global::System.Windows.Forms.ToolStripMenuItem toolStripMenuItem3;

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

        /// <summary>
        /// Metodo necessario per il supporto della finestra di progettazione.
        /// </summary>
        private void InitializeComponent()
        {
            this.menuStrip1 = new global::System.Windows.Forms.MenuStrip();
            this.helpToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItem2 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItem3 = new global::System.Windows.Forms.ToolStripMenuItem();
            this.toolStrip1 = new global::System.Windows.Forms.ToolStrip();
            this.toolStripButton5 = new global::System.Windows.Forms.ToolStripButton();
            this.comboBox1 = new global::System.Windows.Forms.ComboBox();
            this.button1 = new global::System.Windows.Forms.Button();
            this.label1 = new global::System.Windows.Forms.Label();
            this.label2 = new global::System.Windows.Forms.Label();
            this.label3 = new global::System.Windows.Forms.Label();
            this.listBox1 = new global::System.Windows.Forms.ListBox();
            this.tabControl1 = new global::System.Windows.Forms.TabControl();
            this.tabPage1 = new global::System.Windows.Forms.TabPage();
            this.tabPage2 = new global::System.Windows.Forms.TabPage();
            this.tabPage3 = new global::System.Windows.Forms.TabPage();
            this.tabPage4 = new global::System.Windows.Forms.TabPage();
            this.button57 = new global::System.Windows.Forms.Button();
            this.button59 = new global::System.Windows.Forms.Button();
            this.button60 = new global::System.Windows.Forms.Button();
            this.button61 = new global::System.Windows.Forms.Button();
            this.button78 = new global::System.Windows.Forms.Button();
            this.button79 = new global::System.Windows.Forms.Button();
            this.button80 = new global::System.Windows.Forms.Button();
            this.button81 = new global::System.Windows.Forms.Button();
            this.button83 = new global::System.Windows.Forms.Button();
            this.button82 = new global::System.Windows.Forms.Button();
            this.button84 = new global::System.Windows.Forms.Button();
            this.button5 = new global::System.Windows.Forms.Button();
            this.button77 = new global::System.Windows.Forms.Button();
            this.button85 = new global::System.Windows.Forms.Button();
            this.button86 = new global::System.Windows.Forms.Button();
            this.button87 = new global::System.Windows.Forms.Button();
            this.button32 = new global::System.Windows.Forms.Button();
            this.button33 = new global::System.Windows.Forms.Button();
            this.button88 = new global::System.Windows.Forms.Button();
            this.numericUpDown7 = new global::System.Windows.Forms.NumericUpDown();
            this.numericUpDown8 = new global::System.Windows.Forms.NumericUpDown();
            this.numericUpDown9 = new global::System.Windows.Forms.NumericUpDown();
            this.numericUpDown10 = new global::System.Windows.Forms.NumericUpDown();
            this.numericUpDown16 = new global::System.Windows.Forms.NumericUpDown();
            this.numericUpDown15 = new global::System.Windows.Forms.NumericUpDown();
            this.numericUpDown1 = new global::System.Windows.Forms.NumericUpDown();
            this.numericUpDown2 = new global::System.Windows.Forms.NumericUpDown();
            this.numericUpDown17 = new global::System.Windows.Forms.NumericUpDown();
            this.numericUpDown18 = new global::System.Windows.Forms.NumericUpDown();
            this.radioButton1 = new global::System.Windows.Forms.RadioButton();
            this.radioButton2 = new global::System.Windows.Forms.RadioButton();
            this.radioButton3 = new global::System.Windows.Forms.RadioButton();
            this.radioButton4 = new global::System.Windows.Forms.RadioButton();
            this.radioButton5 = new global::System.Windows.Forms.RadioButton();
            this.radioButton6 = new global::System.Windows.Forms.RadioButton();
            this.radioButton7 = new global::System.Windows.Forms.RadioButton();
            this.radioButton8 = new global::System.Windows.Forms.RadioButton();
            this.groupBox1 = new global::System.Windows.Forms.GroupBox();
            this.groupBox2 = new global::System.Windows.Forms.GroupBox();
            this.dataGridView1 = new global::System.Windows.Forms.DataGridView();
            this.Column1 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.dataGridView2 = new global::System.Windows.Forms.DataGridView();
            this.Column2 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown7)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown8)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown9)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown10)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown16)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown15)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown1)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown2)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown17)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown18)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.dataGridView1)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.dataGridView2)).BeginInit();
            this.menuStrip1.SuspendLayout();
            this.toolStrip1.SuspendLayout();
            this.tabControl1.SuspendLayout();
            this.tabPage1.SuspendLayout();
            this.tabPage2.SuspendLayout();
            this.tabPage3.SuspendLayout();
            this.tabPage4.SuspendLayout();
            this.groupBox1.SuspendLayout();
            this.groupBox2.SuspendLayout();
            this.SuspendLayout();
            // 
            // menuStrip1
            // 
            this.menuStrip1.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            this.helpToolStripMenuItem});
            this.menuStrip1.Location = new System.Drawing.Point(0, 0);
            this.menuStrip1.Size = new System.Drawing.Size(1000, 24);
            this.menuStrip1.Name = "menuStrip1";
            // 
            // helpToolStripMenuItem
            // 
            this.helpToolStripMenuItem.DropDownItems.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            this.toolStripMenuItem1,
            this.toolStripMenuItem2,
            this.toolStripMenuItem3});
            this.helpToolStripMenuItem.Name = "helpToolStripMenuItem";
            // 
            // toolStripMenuItem1
            // 
            this.toolStripMenuItem1.Name = "toolStripMenuItem1";
            this.toolStripMenuItem1.Click += new System.EventHandler(this.toolStripMenuItem1_Click);
            // 
            // toolStripMenuItem2
            // 
            this.toolStripMenuItem2.Name = "toolStripMenuItem2";
            this.toolStripMenuItem2.Click += new System.EventHandler(this.toolStripMenuItem2_Click);
            // 
            // toolStripMenuItem3
            // 
            this.toolStripMenuItem3.Name = "toolStripMenuItem3";
            this.toolStripMenuItem3.Click += new System.EventHandler(this.toolStripMenuItem3_Click);
            // 
            // toolStrip1
            // 
            this.toolStrip1.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            this.toolStripButton5});
            this.toolStrip1.Location = new System.Drawing.Point(0, 24);
            this.toolStrip1.Size = new System.Drawing.Size(1000, 25);
            this.toolStrip1.Name = "toolStrip1";
            // 
            // toolStripButton5
            // 
            this.toolStripButton5.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.toolStripButton5.Name = "toolStripButton5";
            this.toolStripButton5.Click += new System.EventHandler(this.toolStripButton5_Click_1);
            // 
            // comboBox1
            // 
            this.comboBox1.Location = new System.Drawing.Point(12, 60);
            this.comboBox1.Size = new System.Drawing.Size(160, 21);
            this.comboBox1.Name = "comboBox1";
            // 
            // button1
            // 
            this.button1.Location = new System.Drawing.Point(180, 58);
            this.button1.Size = new System.Drawing.Size(110, 25);
            this.button1.Name = "button1";
            this.button1.Click += new System.EventHandler(this.button1_Click);
            // 
            // label1
            // 
            this.label1.Location = new System.Drawing.Point(300, 63);
            this.label1.Size = new System.Drawing.Size(300, 20);
            this.label1.Name = "label1";
            // 
            // label3
            // 
            this.label3.Location = new System.Drawing.Point(610, 63);
            this.label3.Size = new System.Drawing.Size(150, 20);
            this.label3.Name = "label3";
            // 
            // label2
            // 
            this.label2.Location = new System.Drawing.Point(12, 92);
            this.label2.Size = new System.Drawing.Size(740, 20);
            this.label2.Name = "label2";
            // 
            // listBox1
            // 
            this.listBox1.Location = new System.Drawing.Point(764, 58);
            this.listBox1.Size = new System.Drawing.Size(224, 628);
            this.listBox1.Name = "listBox1";
            // 
            // tabControl1
            // 
            this.tabControl1.Controls.Add(this.tabPage1);
            this.tabControl1.Controls.Add(this.tabPage2);
            this.tabControl1.Controls.Add(this.tabPage3);
            this.tabControl1.Controls.Add(this.tabPage4);
            this.tabControl1.Location = new System.Drawing.Point(12, 118);
            this.tabControl1.Size = new System.Drawing.Size(740, 570);
            this.tabControl1.Name = "tabControl1";
            this.tabControl1.SelectedIndexChanged += new System.EventHandler(this.tabControl1_SelectedIndexChanged);
            // 
            // tabPage1
            // 
            this.tabPage1.Controls.Add(this.button57);
            this.tabPage1.Controls.Add(this.button59);
            this.tabPage1.Controls.Add(this.button60);
            this.tabPage1.Controls.Add(this.button61);
            this.tabPage1.Controls.Add(this.button78);
            this.tabPage1.Controls.Add(this.button79);
            this.tabPage1.Controls.Add(this.button80);
            this.tabPage1.Controls.Add(this.button81);
            this.tabPage1.Controls.Add(this.button83);
            this.tabPage1.Controls.Add(this.button82);
            this.tabPage1.Controls.Add(this.button84);
            this.tabPage1.Controls.Add(this.numericUpDown7);
            this.tabPage1.Controls.Add(this.numericUpDown8);
            this.tabPage1.Controls.Add(this.numericUpDown9);
            this.tabPage1.Controls.Add(this.numericUpDown10);
            this.tabPage1.Padding = new global::System.Windows.Forms.Padding(3);
            this.tabPage1.Size = new System.Drawing.Size(732, 544);
            this.tabPage1.Name = "tabPage1";
            // 
            // tabPage2
            // 
            this.tabPage2.Controls.Add(this.groupBox1);
            this.tabPage2.Controls.Add(this.groupBox2);
            this.tabPage2.Controls.Add(this.button85);
            this.tabPage2.Padding = new global::System.Windows.Forms.Padding(3);
            this.tabPage2.Size = new System.Drawing.Size(732, 544);
            this.tabPage2.Name = "tabPage2";
            // 
            // tabPage3
            // 
            this.tabPage3.Controls.Add(this.button86);
            this.tabPage3.Controls.Add(this.button87);
            this.tabPage3.Controls.Add(this.button32);
            this.tabPage3.Controls.Add(this.button33);
            this.tabPage3.Controls.Add(this.button88);
            this.tabPage3.Controls.Add(this.numericUpDown16);
            this.tabPage3.Controls.Add(this.numericUpDown15);
            this.tabPage3.Controls.Add(this.numericUpDown1);
            this.tabPage3.Controls.Add(this.numericUpDown2);
            this.tabPage3.Controls.Add(this.numericUpDown17);
            this.tabPage3.Controls.Add(this.numericUpDown18);
            this.tabPage3.Padding = new global::System.Windows.Forms.Padding(3);
            this.tabPage3.Size = new System.Drawing.Size(732, 544);
            this.tabPage3.Name = "tabPage3";
            // 
            // tabPage4
            // 
            this.tabPage4.Controls.Add(this.dataGridView1);
            this.tabPage4.Controls.Add(this.dataGridView2);
            this.tabPage4.Padding = new global::System.Windows.Forms.Padding(3);
            this.tabPage4.Size = new System.Drawing.Size(732, 544);
            this.tabPage4.Name = "tabPage4";
            // 
            // button57
            // 
            this.button57.Location = new System.Drawing.Point(20, 20);
            this.button57.Size = new System.Drawing.Size(260, 30);
            this.button57.Name = "button57";
            this.button57.Click += new System.EventHandler(this.button57_Click);
            // 
            // button59
            // 
            this.button59.Location = new System.Drawing.Point(20, 60);
            this.button59.Size = new System.Drawing.Size(260, 30);
            this.button59.Name = "button59";
            this.button59.Click += new System.EventHandler(this.button59_Click);
            // 
            // button60
            // 
            this.button60.Location = new System.Drawing.Point(20, 100);
            this.button60.Size = new System.Drawing.Size(260, 30);
            this.button60.Name = "button60";
            this.button60.Click += new System.EventHandler(this.button60_Click);
            // 
            // button61
            // 
            this.button61.Location = new System.Drawing.Point(20, 140);
            this.button61.Size = new System.Drawing.Size(260, 30);
            this.button61.Name = "button61";
            this.button61.Click += new System.EventHandler(this.button61_Click);
            // 
            // button78
            // 
            this.button78.Location = new System.Drawing.Point(400, 20);
            this.button78.Size = new System.Drawing.Size(260, 30);
            this.button78.Name = "button78";
            this.button78.Click += new System.EventHandler(this.button78_Click);
            // 
            // button79
            // 
            this.button79.Location = new System.Drawing.Point(400, 60);
            this.button79.Size = new System.Drawing.Size(260, 30);
            this.button79.Name = "button79";
            this.button79.Click += new System.EventHandler(this.button79_Click);
            // 
            // button80
            // 
            this.button80.Location = new System.Drawing.Point(400, 100);
            this.button80.Size = new System.Drawing.Size(260, 30);
            this.button80.Name = "button80";
            this.button80.Click += new System.EventHandler(this.button80_Click);
            // 
            // button81
            // 
            this.button81.Location = new System.Drawing.Point(400, 140);
            this.button81.Size = new System.Drawing.Size(260, 30);
            this.button81.Name = "button81";
            this.button81.Click += new System.EventHandler(this.button81_Click);
            // 
            // button83
            // 
            this.button83.Location = new System.Drawing.Point(20, 200);
            this.button83.Size = new System.Drawing.Size(260, 30);
            this.button83.Name = "button83";
            this.button83.Click += new System.EventHandler(this.button83_Click);
            // 
            // button82
            // 
            this.button82.Location = new System.Drawing.Point(20, 240);
            this.button82.Size = new System.Drawing.Size(260, 30);
            this.button82.Name = "button82";
            this.button82.Click += new System.EventHandler(this.button82_Click);
            // 
            // button84
            // 
            this.button84.Location = new System.Drawing.Point(20, 280);
            this.button84.Size = new System.Drawing.Size(260, 30);
            this.button84.Name = "button84";
            this.button84.Click += new System.EventHandler(this.button84_Click);
            // 
            // button85
            // 
            this.button85.Location = new System.Drawing.Point(380, 200);
            this.button85.Size = new System.Drawing.Size(260, 30);
            this.button85.Name = "button85";
            this.button85.Click += new System.EventHandler(this.button85_Click);
            // 
            // button86
            // 
            this.button86.Location = new System.Drawing.Point(20, 20);
            this.button86.Size = new System.Drawing.Size(260, 30);
            this.button86.Name = "button86";
            this.button86.Click += new System.EventHandler(this.button86_Click);
            // 
            // button87
            // 
            this.button87.Location = new System.Drawing.Point(20, 60);
            this.button87.Size = new System.Drawing.Size(260, 30);
            this.button87.Name = "button87";
            this.button87.Click += new System.EventHandler(this.button87_Click);
            // 
            // button32
            // 
            this.button32.Location = new System.Drawing.Point(20, 100);
            this.button32.Size = new System.Drawing.Size(260, 30);
            this.button32.Name = "button32";
            this.button32.Click += new System.EventHandler(this.button32_Click_1);
            // 
            // button33
            // 
            this.button33.Location = new System.Drawing.Point(20, 160);
            this.button33.Size = new System.Drawing.Size(260, 30);
            this.button33.Name = "button33";
            this.button33.Click += new System.EventHandler(this.button33_Click_1);
            // 
            // button88
            // 
            this.button88.Location = new System.Drawing.Point(20, 200);
            this.button88.Size = new System.Drawing.Size(260, 30);
            this.button88.Name = "button88";
            this.button88.Click += new System.EventHandler(this.button86_Click_1);
            // 
            // numericUpDown7
            // 
            this.numericUpDown7.Location = new System.Drawing.Point(290, 24);
            this.numericUpDown7.Maximum = new decimal(new int[] {
            100000,
            0,
            0,
            0});
            this.numericUpDown7.Size = new System.Drawing.Size(100, 20);
            this.numericUpDown7.Name = "numericUpDown7";
            this.numericUpDown7.KeyDown += new System.Windows.Forms.KeyEventHandler(this.numericUpDown7_KeyDown);
            // 
            // numericUpDown8
            // 
            this.numericUpDown8.Location = new System.Drawing.Point(290, 64);
            this.numericUpDown8.Maximum = new decimal(new int[] {
            100000,
            0,
            0,
            0});
            this.numericUpDown8.Size = new System.Drawing.Size(100, 20);
            this.numericUpDown8.Name = "numericUpDown8";
            this.numericUpDown8.KeyDown += new System.Windows.Forms.KeyEventHandler(this.numericUpDown8_KeyDown);
            // 
            // numericUpDown9
            // 
            this.numericUpDown9.Location = new System.Drawing.Point(290, 104);
            this.numericUpDown9.Maximum = new decimal(new int[] {
            100000,
            0,
            0,
            0});
            this.numericUpDown9.Size = new System.Drawing.Size(100, 20);
            this.numericUpDown9.Name = "numericUpDown9";
            this.numericUpDown9.KeyDown += new System.Windows.Forms.KeyEventHandler(this.numericUpDown9_KeyDown);
            // 
            // numericUpDown10
            // 
            this.numericUpDown10.Location = new System.Drawing.Point(290, 144);
            this.numericUpDown10.Maximum = new decimal(new int[] {
            100000,
            0,
            0,
            0});
            this.numericUpDown10.Size = new System.Drawing.Size(100, 20);
            this.numericUpDown10.Name = "numericUpDown10";
            this.numericUpDown10.KeyDown += new System.Windows.Forms.KeyEventHandler(this.numericUpDown10_KeyDown);
            // 
            // numericUpDown16
            // 
            this.numericUpDown16.Location = new System.Drawing.Point(290, 24);
            this.numericUpDown16.DecimalPlaces = 1;
            this.numericUpDown16.Increment = new decimal(new int[] {
            1,
            0,
            0,
            65536});
            this.numericUpDown16.Maximum = new decimal(new int[] {
            150,
            0,
            0,
            0});
            this.numericUpDown16.Minimum = new decimal(new int[] {
            40,
            0,
            0,
            -2147483648});
            this.numericUpDown16.Value = new decimal(new int[] {
            20,
            0,
            0,
            -2147483648});
            this.numericUpDown16.Size = new System.Drawing.Size(100, 20);
            this.numericUpDown16.Name = "numericUpDown16";
            // 
            // numericUpDown15
            // 
            this.numericUpDown15.Location = new System.Drawing.Point(290, 64);
            this.numericUpDown15.DecimalPlaces = 1;
            this.numericUpDown15.Increment = new decimal(new int[] {
            1,
            0,
            0,
            65536});
            this.numericUpDown15.Maximum = new decimal(new int[] {
            150,
            0,
            0,
            0});
            this.numericUpDown15.Minimum = new decimal(new int[] {
            40,
            0,
            0,
            -2147483648});
            this.numericUpDown15.Value = new decimal(new int[] {
            80,
            0,
            0,
            0});
            this.numericUpDown15.Size = new System.Drawing.Size(100, 20);
            this.numericUpDown15.Name = "numericUpDown15";
            // 
            // numericUpDown1
            // 
            this.numericUpDown1.Location = new System.Drawing.Point(290, 104);
            this.numericUpDown1.DecimalPlaces = 1;
            this.numericUpDown1.Increment = new decimal(new int[] {
            1,
            0,
            0,
            65536});
            this.numericUpDown1.Maximum = new decimal(new int[] {
            150,
            0,
            0,
            0});
            this.numericUpDown1.Minimum = new decimal(new int[] {
            40,
            0,
            0,
            -2147483648});
            this.numericUpDown1.Value = new decimal(new int[] {
            20,
            0,
            0,
            -2147483648});
            this.numericUpDown1.Size = new System.Drawing.Size(100, 20);
            this.numericUpDown1.Name = "numericUpDown1";
            // 
            // numericUpDown2
            // 
            this.numericUpDown2.Location = new System.Drawing.Point(400, 104);
            this.numericUpDown2.DecimalPlaces = 1;
            this.numericUpDown2.Increment = new decimal(new int[] {
            1,
            0,
            0,
            65536});
            this.numericUpDown2.Maximum = new decimal(new int[] {
            150,
            0,
            0,
            0});
            this.numericUpDown2.Minimum = new decimal(new int[] {
            40,
            0,
            0,
            -2147483648});
            this.numericUpDown2.Value = new decimal(new int[] {
            80,
            0,
            0,
            0});
            this.numericUpDown2.Size = new System.Drawing.Size(100, 20);
            this.numericUpDown2.Name = "numericUpDown2";
            // 
            // numericUpDown17
            // 
            this.numericUpDown17.Location = new System.Drawing.Point(290, 164);
            this.numericUpDown17.Maximum = new decimal(new int[] {
            -1,
            0,
            0,
            0});
            this.numericUpDown17.Size = new System.Drawing.Size(120, 20);
            this.numericUpDown17.Name = "numericUpDown17";
            // 
            // numericUpDown18
            // 
            this.numericUpDown18.Location = new System.Drawing.Point(290, 204);
            this.numericUpDown18.Maximum = new decimal(new int[] {
            1000,
            0,
            0,
            0});
            this.numericUpDown18.Value = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.numericUpDown18.Size = new System.Drawing.Size(100, 20);
            this.numericUpDown18.Name = "numericUpDown18";
            // 
            // groupBox1
            // 
            this.groupBox1.Controls.Add(this.radioButton1);
            this.groupBox1.Controls.Add(this.radioButton2);
            this.groupBox1.Controls.Add(this.radioButton3);
            this.groupBox1.Controls.Add(this.radioButton4);
            this.groupBox1.Controls.Add(this.radioButton5);
            this.groupBox1.Controls.Add(this.radioButton6);
            this.groupBox1.Controls.Add(this.button5);
            this.groupBox1.Location = new System.Drawing.Point(20, 20);
            this.groupBox1.Size = new System.Drawing.Size(340, 270);
            this.groupBox1.Name = "groupBox1";
            // 
            // radioButton1
            // 
            this.radioButton1.Checked = true;
            this.radioButton1.Location = new System.Drawing.Point(15, 25);
            this.radioButton1.Size = new System.Drawing.Size(310, 24);
            this.radioButton1.Name = "radioButton1";
            // 
            // radioButton2
            // 
            this.radioButton2.Location = new System.Drawing.Point(15, 53);
            this.radioButton2.Size = new System.Drawing.Size(310, 24);
            this.radioButton2.Name = "radioButton2";
            // 
            // radioButton3
            // 
            this.radioButton3.Location = new System.Drawing.Point(15, 81);
            this.radioButton3.Size = new System.Drawing.Size(310, 24);
            this.radioButton3.Name = "radioButton3";
            // 
            // radioButton4
            // 
            this.radioButton4.Location = new System.Drawing.Point(15, 109);
            this.radioButton4.Size = new System.Drawing.Size(310, 24);
            this.radioButton4.Name = "radioButton4";
            // 
            // radioButton5
            // 
            this.radioButton5.Location = new System.Drawing.Point(15, 137);
            this.radioButton5.Size = new System.Drawing.Size(310, 24);
            this.radioButton5.Name = "radioButton5";
            // 
            // radioButton6
            // 
            this.radioButton6.Location = new System.Drawing.Point(15, 165);
            this.radioButton6.Size = new System.Drawing.Size(310, 24);
            this.radioButton6.UseMnemonic = false;
            this.radioButton6.Name = "radioButton6";
            // 
            // button5
            // 
            this.button5.Location = new System.Drawing.Point(15, 200);
            this.button5.Size = new System.Drawing.Size(260, 30);
            this.button5.Name = "button5";
            this.button5.Click += new System.EventHandler(this.button5_Click_2);
            // 
            // groupBox2
            // 
            this.groupBox2.Controls.Add(this.radioButton7);
            this.groupBox2.Controls.Add(this.radioButton8);
            this.groupBox2.Controls.Add(this.button77);
            this.groupBox2.Location = new System.Drawing.Point(380, 20);
            this.groupBox2.Size = new System.Drawing.Size(300, 150);
            this.groupBox2.Name = "groupBox2";
            // 
            // radioButton7
            // 
            this.radioButton7.Checked = true;
            this.radioButton7.Location = new System.Drawing.Point(15, 25);
            this.radioButton7.Size = new System.Drawing.Size(270, 24);
            this.radioButton7.Name = "radioButton7";
            // 
            // radioButton8
            // 
            this.radioButton8.Location = new System.Drawing.Point(15, 53);
            this.radioButton8.Size = new System.Drawing.Size(270, 24);
            this.radioButton8.Name = "radioButton8";
            // 
            // button77
            // 
            this.button77.Location = new System.Drawing.Point(15, 100);
            this.button77.Size = new System.Drawing.Size(260, 30);
            this.button77.Name = "button77";
            this.button77.Click += new System.EventHandler(this.button77_Click);
            // 
            // dataGridView1
            // 
            this.dataGridView1.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] {
            this.Column1});
            this.dataGridView1.Location = new System.Drawing.Point(20, 20);
            this.dataGridView1.Size = new System.Drawing.Size(340, 500);
            this.dataGridView1.Name = "dataGridView1";
            // 
            // Column1
            // 
            this.Column1.AutoSizeMode = global::System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            this.Column1.Name = "Column1";
            // 
            // dataGridView2
            // 
            this.dataGridView2.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] {
            this.Column2});
            this.dataGridView2.Location = new System.Drawing.Point(370, 20);
            this.dataGridView2.Size = new System.Drawing.Size(340, 500);
            this.dataGridView2.Name = "dataGridView2";
            // 
            // Column2
            // 
            this.Column2.AutoSizeMode = global::System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            this.Column2.Name = "Column2";
            // 
            // Form1
            // 
            this.ClientSize = new System.Drawing.Size(1000, 700);
            this.Controls.Add(this.listBox1);
            this.Controls.Add(this.tabControl1);
            this.Controls.Add(this.label2);
            this.Controls.Add(this.label3);
            this.Controls.Add(this.label1);
            this.Controls.Add(this.button1);
            this.Controls.Add(this.comboBox1);
            this.Controls.Add(this.toolStrip1);
            this.Controls.Add(this.menuStrip1);
            this.MainMenuStrip = this.menuStrip1;
            this.Name = "Form1";
            this.Text = "HD9008";
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown7)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown8)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown9)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown10)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown16)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown15)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown1)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown2)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown17)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.numericUpDown18)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.dataGridView1)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.dataGridView2)).EndInit();
            this.menuStrip1.ResumeLayout(false);
            this.toolStrip1.ResumeLayout(false);
            this.tabControl1.ResumeLayout(false);
            this.tabPage1.ResumeLayout(false);
            this.tabPage2.ResumeLayout(false);
            this.tabPage3.ResumeLayout(false);
            this.tabPage4.ResumeLayout(false);
            this.groupBox1.ResumeLayout(false);
            this.groupBox2.ResumeLayout(false);
            this.menuStrip1.PerformLayout();
            this.toolStrip1.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        private void toolStripButton5_Click_1(object sender, System.EventArgs e)
        {
            if (dataGridView1.Rows.Count == dataGridView2.Rows.Count && dataGridView1.Rows.Count > 1)
            {                                
                ConfrontaLista();
                dataGridView1.Invalidate();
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
            if (e.KeyValue == (int)System.Windows.Forms.Keys.Return)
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
            if (e.KeyValue == (int)System.Windows.Forms.Keys.Return)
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
            if (e.KeyValue == (int)System.Windows.Forms.Keys.Return)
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
            if (e.KeyValue == (int)System.Windows.Forms.Keys.Return)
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
            FormHelpView help = new FormHelpView();
            help.Show();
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
                numericUpDown16.Value = numericUpDown16.Minimum;
                numericUpDown15.Value = numericUpDown15.Maximum;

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
            numericUpDown17.Value = System.Math.Max(numericUpDown17.Minimum, numericUpDown17.Value - numericUpDown18.Value);
        }

        private void tabControl1_SelectedIndexChanged(object sender, System.EventArgs e)
        {
        }
    }
}
