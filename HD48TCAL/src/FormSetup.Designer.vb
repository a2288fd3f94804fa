<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSetup

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label_Temperatura = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label_RH = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.PicG0 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PicG2 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.PicCU01 = New System.Windows.Forms.PictureBox
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.PicCU5A = New System.Windows.Forms.PictureBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.PicCU5B = New System.Windows.Forms.PictureBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.ComboBox24 = New System.Windows.Forms.ComboBox
        Me.PicCU5M = New System.Windows.Forms.PictureBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.ComboBox25 = New System.Windows.Forms.ComboBox
        Me.PicCU5W = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label33 = New System.Windows.Forms.Label
        Me.tableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.label38 = New System.Windows.Forms.Label
        Me.button55 = New System.Windows.Forms.Button
        Me.label35 = New System.Windows.Forms.Label
        Me.label37 = New System.Windows.Forms.Label
        Me.button56 = New System.Windows.Forms.Button
        Me.label36 = New System.Windows.Forms.Label
        Me.numericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.numericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.tableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel
        Me.label85 = New System.Windows.Forms.Label
        Me.button83 = New System.Windows.Forms.Button
        Me.label84 = New System.Windows.Forms.Label
        Me.label86 = New System.Windows.Forms.Label
        Me.button82 = New System.Windows.Forms.Button
        Me.label87 = New System.Windows.Forms.Label
        Me.label88 = New System.Windows.Forms.Label
        Me.button84 = New System.Windows.Forms.Button
        Me.label89 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.tableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label21 = New System.Windows.Forms.Label
        Me.button30 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.button31 = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.button_1 = New System.Windows.Forms.Button
        Me.button_2 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.tableLayoutPanel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.tableLayoutPanel13.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.tableLayoutPanel2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicG0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCU01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCU5A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCU5B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCU5M, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCU5W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Panel12)
        Me.Panel1.Controls.Add(Me.Panel16)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label_Temperatura)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label_RH)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.Panel13)
        Me.Panel1.Controls.Add(Me.Panel19)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(584, 364)
        Me.Panel1.TabIndex = 0
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.PictureBox3)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel6.Location = New System.Drawing.Point(4, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(176, 36)
        Me.Panel6.TabIndex = 1
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.SteelBlue
        Me.PictureBox3.Location = New System.Drawing.Point(8, 11)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(12, 12)
        Me.PictureBox3.TabStop = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(26, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(146, 34)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "General settings"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.PictureBox6)
        Me.Panel12.Controls.Add(Me.Label24)
        Me.Panel12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel12.Location = New System.Drawing.Point(4, 44)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(176, 36)
        Me.Panel12.TabIndex = 3
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.SteelBlue
        Me.PictureBox6.Location = New System.Drawing.Point(8, 11)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(12, 12)
        Me.PictureBox6.TabStop = False
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(26, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(146, 34)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "Measuring Units"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.PictureBox8)
        Me.Panel16.Controls.Add(Me.Label47)
        Me.Panel16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel16.Location = New System.Drawing.Point(4, 84)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(176, 36)
        Me.Panel16.TabIndex = 5
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.SteelBlue
        Me.PictureBox8.Location = New System.Drawing.Point(8, 11)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(12, 12)
        Me.PictureBox8.TabStop = False
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(26, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(146, 34)
        Me.Label47.TabIndex = 6
        Me.Label47.Text = "MODBUS-RTU"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2.Location = New System.Drawing.Point(4, 124)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(176, 36)
        Me.Panel2.TabIndex = 7
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.SteelBlue
        Me.PictureBox1.Location = New System.Drawing.Point(8, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(12, 12)
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(146, 34)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Calibrations"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(4, 172)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(176, 18)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Temperature"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label_Temperatura
        '
        Me.Label_Temperatura.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Temperatura.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Temperatura.Location = New System.Drawing.Point(4, 192)
        Me.Label_Temperatura.Name = "Label_Temperatura"
        Me.Label_Temperatura.Size = New System.Drawing.Size(176, 32)
        Me.Label_Temperatura.TabIndex = 10
        Me.Label_Temperatura.Text = " --- "
        Me.Label_Temperatura.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(4, 232)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(176, 18)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "Relative humidity (%)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label_RH
        '
        Me.Label_RH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_RH.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RH.Location = New System.Drawing.Point(4, 252)
        Me.Label_RH.Name = "Label_RH"
        Me.Label_RH.Size = New System.Drawing.Size(176, 32)
        Me.Label_RH.TabIndex = 12
        Me.Label_RH.Text = " --- "
        Me.Label_RH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label25)
        Me.Panel9.Controls.Add(Me.Label22)
        Me.Panel9.Controls.Add(Me.ComboBox2)
        Me.Panel9.Controls.Add(Me.PicG0)
        Me.Panel9.Controls.Add(Me.Label8)
        Me.Panel9.Controls.Add(Me.TextBox1)
        Me.Panel9.Controls.Add(Me.PicG2)
        Me.Panel9.Controls.Add(Me.Label2)
        Me.Panel9.Controls.Add(Me.Label10)
        Me.Panel9.Controls.Add(Me.Label12)
        Me.Panel9.Controls.Add(Me.Label11)
        Me.Panel9.Controls.Add(Me.Label15)
        Me.Panel9.Controls.Add(Me.Label13)
        Me.Panel9.Controls.Add(Me.Label16)
        Me.Panel9.Controls.Add(Me.ComboBox4)
        Me.Panel9.Controls.Add(Me.PictureBox5)
        Me.Panel9.Location = New System.Drawing.Point(186, 4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(390, 354)
        Me.Panel9.TabIndex = 13
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(372, 22)
        Me.Label25.TabIndex = 14
        Me.Label25.Text = "General settings"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(166, 28)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "Instrument code"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(176, 44)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox2.TabIndex = 16
        '
        'PicG0
        '
        Me.PicG0.BackColor = System.Drawing.Color.Orange
        Me.PicG0.Location = New System.Drawing.Point(366, 48)
        Me.PicG0.Name = "PicG0"
        Me.PicG0.Size = New System.Drawing.Size(12, 12)
        Me.PicG0.TabStop = False
        Me.PicG0.Visible = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(166, 28)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Serial number"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(176, 78)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(184, 20)
        Me.TextBox1.TabIndex = 18
        '
        'PicG2
        '
        Me.PicG2.BackColor = System.Drawing.Color.Orange
        Me.PicG2.Location = New System.Drawing.Point(366, 82)
        Me.PicG2.Name = "PicG2"
        Me.PicG2.Size = New System.Drawing.Size(12, 12)
        Me.PicG2.TabStop = False
        Me.PicG2.Visible = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(166, 28)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Firmware version and date"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(176, 108)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(204, 28)
        Me.Label10.TabIndex = 20
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 142)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(166, 28)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Factory calibration date"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(176, 142)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(204, 28)
        Me.Label11.TabIndex = 22
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 176)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(166, 28)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "User calibration date"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(176, 176)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(204, 28)
        Me.Label13.TabIndex = 24
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 210)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(166, 28)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "Display mode"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.DropDownWidth = 250
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(176, 214)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox4.TabIndex = 26
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Orange
        Me.PictureBox5.Location = New System.Drawing.Point(366, 218)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(12, 12)
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label26)
        Me.Panel13.Controls.Add(Me.Label14)
        Me.Panel13.Controls.Add(Me.ComboBox3)
        Me.Panel13.Controls.Add(Me.PicCU01)
        Me.Panel13.Location = New System.Drawing.Point(186, 4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(390, 354)
        Me.Panel13.TabIndex = 27
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(372, 22)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "Measuring Units"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(166, 28)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Temperature measuring unit"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(176, 44)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox3.TabIndex = 30
        '
        'PicCU01
        '
        Me.PicCU01.BackColor = System.Drawing.Color.Orange
        Me.PicCU01.Location = New System.Drawing.Point(366, 48)
        Me.PicCU01.Name = "PicCU01"
        Me.PicCU01.Size = New System.Drawing.Size(12, 12)
        Me.PicCU01.TabStop = False
        Me.PicCU01.Visible = False
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label68)
        Me.Panel19.Controls.Add(Me.Label63)
        Me.Panel19.Controls.Add(Me.NumericUpDown9)
        Me.Panel19.Controls.Add(Me.PicCU5A)
        Me.Panel19.Controls.Add(Me.Label66)
        Me.Panel19.Controls.Add(Me.ComboBox22)
        Me.Panel19.Controls.Add(Me.PicCU5B)
        Me.Panel19.Controls.Add(Me.Label70)
        Me.Panel19.Controls.Add(Me.ComboBox24)
        Me.Panel19.Controls.Add(Me.PicCU5M)
        Me.Panel19.Controls.Add(Me.Label71)
        Me.Panel19.Controls.Add(Me.ComboBox25)
        Me.Panel19.Controls.Add(Me.PicCU5W)
        Me.Panel19.Location = New System.Drawing.Point(186, 4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(390, 354)
        Me.Panel19.TabIndex = 31
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(8, 8)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(372, 22)
        Me.Label68.TabIndex = 32
        Me.Label68.Text = "MODBUS-RTU"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(8, 40)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(166, 28)
        Me.Label63.TabIndex = 33
        Me.Label63.Text = "MODBUS address"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(176, 44)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {247, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(184, 20)
        Me.NumericUpDown9.TabIndex = 34
        Me.NumericUpDown9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PicCU5A
        '
        Me.PicCU5A.BackColor = System.Drawing.Color.Orange
        Me.PicCU5A.Location = New System.Drawing.Point(366, 48)
        Me.PicCU5A.Name = "PicCU5A"
        Me.PicCU5A.Size = New System.Drawing.Size(12, 12)
        Me.PicCU5A.TabStop = False
        Me.PicCU5A.Visible = False
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(8, 74)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(166, 28)
        Me.Label66.TabIndex = 35
        Me.Label66.Text = "MODBUS baud rate"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox22
        '
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Location = New System.Drawing.Point(176, 78)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox22.TabIndex = 36
        '
        'PicCU5B
        '
        Me.PicCU5B.BackColor = System.Drawing.Color.Orange
        Me.PicCU5B.Location = New System.Drawing.Point(366, 82)
        Me.PicCU5B.Name = "PicCU5B"
        Me.PicCU5B.Size = New System.Drawing.Size(12, 12)
        Me.PicCU5B.TabStop = False
        Me.PicCU5B.Visible = False
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(8, 108)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(166, 28)
        Me.Label70.TabIndex = 37
        Me.Label70.Text = "MODBUS parity and stop bits"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox24
        '
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox24.DropDownWidth = 250
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Location = New System.Drawing.Point(176, 112)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox24.TabIndex = 38
        '
        'PicCU5M
        '
        Me.PicCU5M.BackColor = System.Drawing.Color.Orange
        Me.PicCU5M.Location = New System.Drawing.Point(366, 116)
        Me.PicCU5M.Name = "PicCU5M"
        Me.PicCU5M.Size = New System.Drawing.Size(12, 12)
        Me.PicCU5M.TabStop = False
        Me.PicCU5M.Visible = False
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(8, 142)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(166, 28)
        Me.Label71.TabIndex = 39
        Me.Label71.Text = "Waiting time after MODBUS transmission"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox25
        '
        Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox25.DropDownWidth = 250
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Location = New System.Drawing.Point(176, 146)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox25.TabIndex = 40
        '
        'PicCU5W
        '
        Me.PicCU5W.BackColor = System.Drawing.Color.Orange
        Me.PicCU5W.Location = New System.Drawing.Point(366, 150)
        Me.PicCU5W.Name = "PicCU5W"
        Me.PicCU5W.Size = New System.Drawing.Size(12, 12)
        Me.PicCU5W.TabStop = False
        Me.PicCU5W.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.TabControl1)
        Me.Panel3.Location = New System.Drawing.Point(186, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(390, 354)
        Me.Panel3.TabIndex = 41
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(372, 22)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "Calibrations"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(8, 34)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(372, 312)
        Me.TabControl1.TabIndex = 43
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(364, 286)
        Me.TabPage2.TabIndex = 44
        Me.TabPage2.Text = "RH calibration"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel5)
        Me.TabPage1.Controls.Add(Me.Panel7)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(364, 286)
        Me.TabPage1.TabIndex = 45
        Me.TabPage1.Text = "Temperature calibration"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label33)
        Me.Panel8.Controls.Add(Me.tableLayoutPanel6)
        Me.Panel8.Controls.Add(Me.numericUpDown5)
        Me.Panel8.Controls.Add(Me.numericUpDown6)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Name = "Panel8"
        Me.Panel8.TabIndex = 46
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(6, 6)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(350, 20)
        Me.Label33.TabIndex = 47
        Me.Label33.Text = "Relative humidity calibration"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tableLayoutPanel6
        '
        Me.tableLayoutPanel6.ColumnCount = 3
        Me.tableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.tableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tableLayoutPanel6.Controls.Add(Me.label38, 0, 0)
        Me.tableLayoutPanel6.Controls.Add(Me.button55, 1, 0)
        Me.tableLayoutPanel6.Controls.Add(Me.label35, 2, 0)
        Me.tableLayoutPanel6.Controls.Add(Me.label37, 0, 1)
        Me.tableLayoutPanel6.Controls.Add(Me.button56, 1, 1)
        Me.tableLayoutPanel6.Controls.Add(Me.label36, 2, 1)
        Me.tableLayoutPanel6.Location = New System.Drawing.Point(6, 32)
        Me.tableLayoutPanel6.Name = "tableLayoutPanel6"
        Me.tableLayoutPanel6.RowCount = 2
        Me.tableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tableLayoutPanel6.Size = New System.Drawing.Size(350, 80)
        Me.tableLayoutPanel6.TabIndex = 48
        '
        'label38
        '
        Me.label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label38.Name = "label38"
        Me.label38.TabIndex = 49
        Me.label38.Text = "Cal. RH 75% @ t=20°C"
        Me.label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'button55
        '
        Me.button55.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.button55.Name = "button55"
        Me.button55.Size = New System.Drawing.Size(72, 26)
        Me.button55.TabIndex = 50
        Me.button55.Text = "Start"
        Me.button55.UseVisualStyleBackColor = True
        '
        'label35
        '
        Me.label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label35.BackColor = System.Drawing.Color.Red
        Me.label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label35.Name = "label35"
        Me.label35.Size = New System.Drawing.Size(20, 20)
        '
        'label37
        '
        Me.label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label37.Name = "label37"
        Me.label37.TabIndex = 51
        Me.label37.Text = "Cal. RH 33% @ t=20°C"
        Me.label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'button56
        '
        Me.button56.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.button56.Name = "button56"
        Me.button56.Size = New System.Drawing.Size(72, 26)
        Me.button56.TabIndex = 52
        Me.button56.Text = "Start"
        Me.button56.UseVisualStyleBackColor = True
        '
        'label36
        '
        Me.label36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label36.BackColor = System.Drawing.Color.Red
        Me.label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label36.Name = "label36"
        Me.label36.Size = New System.Drawing.Size(20, 20)
        '
        'numericUpDown5
        '
        Me.numericUpDown5.Location = New System.Drawing.Point(6, 118)
        Me.numericUpDown5.Name = "numericUpDown5"
        Me.numericUpDown5.Size = New System.Drawing.Size(80, 20)
        Me.numericUpDown5.TabIndex = 53
        Me.numericUpDown5.Visible = False
        '
        'numericUpDown6
        '
        Me.numericUpDown6.Location = New System.Drawing.Point(6, 144)
        Me.numericUpDown6.Name = "numericUpDown6"
        Me.numericUpDown6.Size = New System.Drawing.Size(80, 20)
        Me.numericUpDown6.TabIndex = 54
        Me.numericUpDown6.Visible = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.tableLayoutPanel13)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Name = "Panel5"
        Me.Panel5.TabIndex = 55
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(350, 20)
        Me.Label18.TabIndex = 56
        Me.Label18.Text = "NTC calibration"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tableLayoutPanel13
        '
        Me.tableLayoutPanel13.ColumnCount = 3
        Me.tableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.tableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tableLayoutPanel13.Controls.Add(Me.label85, 0, 0)
        Me.tableLayoutPanel13.Controls.Add(Me.button83, 1, 0)
        Me.tableLayoutPanel13.Controls.Add(Me.label84, 2, 0)
        Me.tableLayoutPanel13.Controls.Add(Me.label86, 0, 1)
        Me.tableLayoutPanel13.Controls.Add(Me.button82, 1, 1)
        Me.tableLayoutPanel13.Controls.Add(Me.label87, 2, 1)
        Me.tableLayoutPanel13.Controls.Add(Me.label88, 0, 2)
        Me.tableLayoutPanel13.Controls.Add(Me.button84, 1, 2)
        Me.tableLayoutPanel13.Controls.Add(Me.label89, 2, 2)
        Me.tableLayoutPanel13.Location = New System.Drawing.Point(6, 32)
        Me.tableLayoutPanel13.Name = "tableLayoutPanel13"
        Me.tableLayoutPanel13.RowCount = 3
        Me.tableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tableLayoutPanel13.Size = New System.Drawing.Size(350, 120)
        Me.tableLayoutPanel13.TabIndex = 57
        '
        'label85
        '
        Me.label85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label85.Name = "label85"
        Me.label85.TabIndex = 58
        Me.label85.Text = "Cal. NTC = -30 °C"
        Me.label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'button83
        '
        Me.button83.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.button83.Name = "button83"
        Me.button83.Size = New System.Drawing.Size(72, 26)
        Me.button83.TabIndex = 59
        Me.button83.Text = "Start"
        Me.button83.UseVisualStyleBackColor = True
        '
        'label84
        '
        Me.label84.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label84.BackColor = System.Drawing.Color.Red
        Me.label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label84.Name = "label84"
        Me.label84.Size = New System.Drawing.Size(20, 20)
        '
        'label86
        '
        Me.label86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label86.Name = "label86"
        Me.label86.TabIndex = 60
        Me.label86.Text = "Cal. NTC = 0 °C"
        Me.label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'button82
        '
        Me.button82.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.button82.Name = "button82"
        Me.button82.Size = New System.Drawing.Size(72, 26)
        Me.button82.TabIndex = 61
        Me.button82.Text = "Start"
        Me.button82.UseVisualStyleBackColor = True
        '
        'label87
        '
        Me.label87.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label87.BackColor = System.Drawing.Color.Red
        Me.label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label87.Name = "label87"
        Me.label87.Size = New System.Drawing.Size(20, 20)
        '
        'label88
        '
        Me.label88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label88.Name = "label88"
        Me.label88.TabIndex = 62
        Me.label88.Text = "Cal. NTC = 80 °C"
        Me.label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'button84
        '
        Me.button84.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.button84.Name = "button84"
        Me.button84.Size = New System.Drawing.Size(72, 26)
        Me.button84.TabIndex = 63
        Me.button84.Text = "Start"
        Me.button84.UseVisualStyleBackColor = True
        '
        'label89
        '
        Me.label89.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label89.BackColor = System.Drawing.Color.Red
        Me.label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label89.Name = "label89"
        Me.label89.Size = New System.Drawing.Size(20, 20)
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Controls.Add(Me.tableLayoutPanel2)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Name = "Panel7"
        Me.Panel7.TabIndex = 64
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(350, 20)
        Me.Label7.TabIndex = 65
        Me.Label7.Text = "Pt100 calibration"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tableLayoutPanel2
        '
        Me.tableLayoutPanel2.ColumnCount = 3
        Me.tableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.tableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tableLayoutPanel2.Controls.Add(Me.Label21, 0, 0)
        Me.tableLayoutPanel2.Controls.Add(Me.button30, 1, 0)
        Me.tableLayoutPanel2.Controls.Add(Me.Label27, 2, 0)
        Me.tableLayoutPanel2.Controls.Add(Me.Label23, 0, 1)
        Me.tableLayoutPanel2.Controls.Add(Me.button31, 1, 1)
        Me.tableLayoutPanel2.Controls.Add(Me.Label19, 2, 1)
        Me.tableLayoutPanel2.Location = New System.Drawing.Point(6, 32)
        Me.tableLayoutPanel2.Name = "tableLayoutPanel2"
        Me.tableLayoutPanel2.RowCount = 2
        Me.tableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tableLayoutPanel2.Size = New System.Drawing.Size(350, 80)
        Me.tableLayoutPanel2.TabIndex = 66
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 67
        Me.Label21.Text = "Cal. Pt100 = 100 Ohm (0°C)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'button30
        '
        Me.button30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.button30.Name = "button30"
        Me.button30.Size = New System.Drawing.Size(72, 26)
        Me.button30.TabIndex = 68
        Me.button30.Text = "Start"
        Me.button30.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.BackColor = System.Drawing.Color.Red
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 20)
        '
        'Label23
        '
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 69
        Me.Label23.Text = "Cal. Pt100 = 138.51 Ohm (100°C)"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'button31
        '
        Me.button31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.button31.Name = "button31"
        Me.button31.Size = New System.Drawing.Size(72, 26)
        Me.button31.TabIndex = 70
        Me.button31.Text = "Start"
        Me.button31.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label19.BackColor = System.Drawing.Color.Red
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(20, 20)
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(8, 372)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 30)
        Me.Button1.TabIndex = 71
        Me.Button1.Text = "Read"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(114, 372)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 30)
        Me.Button2.TabIndex = 72
        Me.Button2.Text = "Open"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(220, 372)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 30)
        Me.Button3.TabIndex = 73
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'button_1
        '
        Me.button_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_1.Location = New System.Drawing.Point(370, 372)
        Me.button_1.Name = "button_1"
        Me.button_1.Size = New System.Drawing.Size(100, 30)
        Me.button_1.TabIndex = 74
        Me.button_1.Text = "Send"
        Me.button_1.UseVisualStyleBackColor = True
        '
        'button_2
        '
        Me.button_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button_2.Location = New System.Drawing.Point(476, 372)
        Me.button_2.Name = "button_2"
        Me.button_2.Size = New System.Drawing.Size(100, 30)
        Me.button_2.TabIndex = 75
        Me.button_2.Text = "Exit"
        Me.button_2.UseVisualStyleBackColor = True
        '
        'FormSetup
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(584, 411)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.button_1)
        Me.Controls.Add(Me.button_2)
        Me.MaximizeBox = False
        Me.Name = "FormSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormSetup"
        CType(Me.numericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCU5W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCU5M, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCU5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCU5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCU01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicG0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tableLayoutPanel2.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.tableLayoutPanel13.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.tableLayoutPanel6.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PicG0 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PicG2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents PicCU01 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PicCU5A As System.Windows.Forms.PictureBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents PicCU5B As System.Windows.Forms.PictureBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents PicCU5M As System.Windows.Forms.PictureBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents PicCU5W As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents button_1 As System.Windows.Forms.Button
    Friend WithEvents button_2 As System.Windows.Forms.Button
    Friend fg_load As Boolean
    Friend fg_let As Boolean
    Friend strConf As String
End Class
