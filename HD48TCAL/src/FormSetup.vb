' Runs the instrument setup window: on load it fills captions, tooltips and tab titles with
' localized text from StringaTesto, fills the model, baud, parity, wait and unit lists, and
' enables the editing controls only for one usage type. It also starts a one-second timer and ends
' loading by clearing the modified state through Reset_BackColor. The shared flag fg_modifyvalue
' links loading and closing: closing with unsaved changes asks Yes/No/Cancel, and only a No answer
' or an unmodified form clears fg_setup and disposes the timer and the form.
Partial Public Class FormSetup
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label_RH As System.Windows.Forms.Label
    Public WithEvents Label_Temperatura As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents tableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents Label21 As System.Windows.Forms.Label
    Private WithEvents Label23 As System.Windows.Forms.Label
    Private WithEvents tableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents label85 As System.Windows.Forms.Label
    Private WithEvents label86 As System.Windows.Forms.Label
    Private WithEvents label88 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Private WithEvents tableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents numericUpDown5 As System.Windows.Forms.NumericUpDown
    Private WithEvents label37 As System.Windows.Forms.Label
    Private WithEvents label38 As System.Windows.Forms.Label
    Private WithEvents numericUpDown6 As System.Windows.Forms.NumericUpDown
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents label84 As System.Windows.Forms.Label
    Public WithEvents label87 As System.Windows.Forms.Label
    Public WithEvents label89 As System.Windows.Forms.Label
    Public WithEvents label35 As System.Windows.Forms.Label
    Public WithEvents label36 As System.Windows.Forms.Label
    Public WithEvents button55 As System.Windows.Forms.Button
    Public WithEvents button56 As System.Windows.Forms.Button
    Public WithEvents button83 As System.Windows.Forms.Button
    Public WithEvents button82 As System.Windows.Forms.Button
    Public WithEvents button84 As System.Windows.Forms.Button
    Public WithEvents button31 As System.Windows.Forms.Button
    Public WithEvents button30 As System.Windows.Forms.Button

    ''' <summary>
    ''' Cancel and Yes both set e.Cancel, so the window stays open in either case; only No, or an
    ''' unmodified form, falls through to the cleanup below.
    ''' </summary>
    Private Sub FormSetup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


        If fg_modifyvalue Then
            ' The default is Button3, which is Cancel here, so pressing Enter keeps the form open
            ' and neither sends nor discards the changes.
            Dim result As DialogResult = MessageBox.Show(StringaTesto(1559), "HD4817CAL", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button3)
            If result = Windows.Forms.DialogResult.Cancel Then
                e.Cancel = True
                Return
            ElseIf result = Windows.Forms.DialogResult.Yes Then
                ' button_1 is disabled before the configuration is sent; a later close runs this
                ' check again with whatever fg_modifyvalue holds at that point.
                button_1.Enabled = False
                InviaConfigurazione()
                e.Cancel = True
                Return
            End If
        End If

        ' Timer1 is disposed before the form, so no further ticks arrive once closing goes ahead.
        fg_setup = False
        Timer1.Dispose()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Hides the indicator pictures and clears the modified state together, so the disabled
    ''' button_1 always matches fg_modifyvalue being False.
    ''' </summary>
    Public Sub Reset_BackColor()
        PicG0.Visible = False
        PicG2.Visible = False
        Me.PictureBox5.Visible = False
        PicCU01.Visible = False
        PicCU5A.Visible = False
        PicCU5B.Visible = False
        PicCU5M.Visible = False
        PicCU5W.Visible = False

        button_1.Enabled = False
        fg_modifyvalue = False
    End Sub


    Private Sub setPic(ByVal cmd As String, ByVal value As Boolean)

    End Sub

    Public Sub FormSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' fg_load is set at the very start of loading, before any control is filled.
        fg_load = True

        '------------------------------------------------------------------------------
        'VERIFY SESSION
        '------------------------------------------------------------------------------

        Dim check As Boolean = False
        ' Only the exact value "A" enables editing; any other value, including an empty string,
        ' leaves the same seven controls disabled.
        If tipoUtilizzo = "A" Then
            check = True
        Else
            check = False
        End If

        button83.Enabled = check
        button82.Enabled = check
        button84.Enabled = check
        ComboBox2.Enabled = check
        TextBox1.Enabled = check
        button30.Enabled = check
        button31.Enabled = check
        '------------------------------------------------------------------------------

        Me.Text = StringaTesto(1548)

        ' The timer ticks every 1000 ms, starting from this point in loading.
        Timer1.Interval = 1000
        Timer1.Enabled = True

        MascheraSetup()

        ' The flag is cleared after MascheraSetup, so any change flagged while it runs is dropped.
        fg_modifyvalue = False

        ' ReDim without Preserve gives 27 empty elements, indices 0 to 26, and discards any
        ' earlier contents.
        ReDim campiTx(26)

        '-----------------------------------------------------------------------------------
        '---------------------------------SETUP
        '-----------------------------------------------------------------------------------
        ToolTip1.SetToolTip(Button2, StringaTesto(1560))
        ToolTip1.SetToolTip(Button3, StringaTesto(1561))
        ToolTip1.SetToolTip(Button1, StringaTesto(1562))
        ToolTip1.SetToolTip(button_1, StringaTesto(1563))
        ToolTip1.SetToolTip(button_2, StringaTesto(1564))

        ' Minimum, maximum and current size are all 600 x 450, so the window cannot be resized.
        Me.MinimumSize = New System.Drawing.Size(600, 450)
        Me.MaximumSize = New System.Drawing.Size(600, 450)
        Me.Size = New System.Drawing.Size(600, 450)

        TabPage2.Text = StringaTesto(1565)
        TabPage1.Text = StringaTesto(1566)

        ' These six entries must be filled before the ComboBox24 loop reads parita_MODBUS, and the
        ' array needs at least six slots.
        parita_MODBUS(0) = StringaTesto(1525)
        parita_MODBUS(1) = StringaTesto(1526)
        parita_MODBUS(2) = StringaTesto(1527)
        parita_MODBUS(3) = StringaTesto(1528)
        parita_MODBUS(4) = StringaTesto(1529)
        parita_MODBUS(5) = StringaTesto(1530)


        ' Filled before the ComboBox25 loop; the array needs at least two slots.
        attesa_MODBUS(0) = StringaTesto(1540)
        attesa_MODBUS(1) = StringaTesto(1541)

        Label6.Text = StringaTesto(1489)
        Label47.Text = StringaTesto(1493)

        button_1.Text = StringaTesto(1154)
        button_1.Enabled = False

        button_2.Text = StringaTesto(1157)

        Button1.Text = StringaTesto(1543)
        Button2.Text = StringaTesto(1544)
        Button3.Text = StringaTesto(1545)

        '-----------------------------------------------------------------------------------
        '---------------------------------SETUP->INFO_SET
        '-----------------------------------------------------------------------------------

        Label24.Text = StringaTesto(1471)
        Label14.Text = StringaTesto(1473)

        Label22.Text = StringaTesto(1)
        Label8.Text = StringaTesto(2)
        Label2.Text = StringaTesto(3)
        Label12.Text = StringaTesto(4)
        Label15.Text = StringaTesto(5)

        ' Appends the unit in parentheses; for example, if umT is "C" the caption ends in " (°C)".
        Label17.Text = StringaTesto(18) & " (°" & umT & ")"
        Label20.Text = StringaTesto(19)

        Label_Temperatura.Text = " --- "
        Label_RH.Text = " --- "

        Label10.Text = ""
        Label11.Text = ""
        Label13.Text = ""

        ComboBox2.Items.Clear()
        ' Items are added in array order, so each combo index equals the index in model; the same
        ' holds for the three MODBUS lists below.
        For i As Integer = 0 To model.Length - 1
            ComboBox2.Items.Add(model(i))
        Next

        '-----------------------------------------------------------------------------------
        '---------------------------------SETUP->MODBUS
        '-----------------------------------------------------------------------------------

        Label63.Text = StringaTesto(1535)
        Label66.Text = StringaTesto(1536)
        Label70.Text = StringaTesto(1538)
        Label71.Text = StringaTesto(1539)

        ComboBox22.Items.Clear()
        For i As Integer = 0 To baud_MODBUS.Length - 1
            ComboBox22.Items.Add(baud_MODBUS(i))
        Next

        ComboBox24.Items.Clear()
        For i As Integer = 0 To parita_MODBUS.Length - 1
            ComboBox24.Items.Add(parita_MODBUS(i))
        Next

        ComboBox25.Items.Clear()
        For i As Integer = 0 To attesa_MODBUS.Length - 1
            ComboBox25.Items.Add(attesa_MODBUS(i))
        Next

        '----------------------------------------
        Label3.Text = StringaTesto(6)
        Label5.Text = StringaTesto(6)
        ' All four panels are placed at the same point, so they overlap and the one that shows
        ' depends on which is visible.
        Panel9.Location = New Point(186, 4)
        Panel13.Location = New Point(186, 4)
        Panel19.Location = New Point(186, 4)
        Panel3.Location = New Point(186, 4)


        ' These copies depend on Label6, Label24 and Label47 having been set earlier in this
        ' method.
        Label25.Text = Label6.Text
        Label26.Text = Label24.Text

        Label68.Text = Label47.Text

        Seleziona(1)
        Panel5.Dock = DockStyle.Fill
        Panel7.Dock = DockStyle.Fill
        Panel5.Visible = True
        Panel7.Visible = True

        Label18.Text = StringaTesto(1567)
        Label7.Text = StringaTesto(1568)
        label85.Text = StringaTesto(1569)
        label86.Text = StringaTesto(1570)
        label88.Text = StringaTesto(1571)

        Label21.Text = StringaTesto(1572)
        Label23.Text = StringaTesto(1573)
        label38.Text = StringaTesto(1574)
        label37.Text = StringaTesto(1575)
        Label33.Text = StringaTesto(1576)

        ' button_1 is disabled again here and once more in Reset_BackColor, so nothing in between
        ' can leave it enabled.
        button_1.Enabled = False
        button_2.Enabled = True
        Button1.Enabled = False

        ComboBox3.Items.Clear()
        ' °C sits at index 0 and °F at index 1.
        ComboBox3.Items.Add(" °C ")
        ComboBox3.Items.Add(" °F ")


        Label16.Text = StringaTesto(22)

        impostaTypeView()

        ' Called last, so loading always ends with the indicators hidden and no pending change,
        ' whatever the earlier calls set.
        Reset_BackColor()

    End Sub

End Class
