' Drives the transmitter setup form: it reads the instrument's configuration into the controls,
' lets the user edit it, and turns it into a command list for sending or a semicolon-separated
' line for a .txt file, which it can load back. A read does not block: leggiConfigurazione raises
' fg_leggiSetup, and Timer1_Tick waits for that flag to drop before calling loadValue. The model
' in ComboBox2 drives impostaTypeView, which limits the view modes offered in ComboBox4. Each edit
' handler marks its field and re-enables the send button. The calibration buttons queue O commands
' on FormModbus's command list.
Imports System.Math
Imports System.Globalization.CultureInfo
Imports System.Drawing.Printing
Imports System.Globalization.NumberStyles
Imports System.IO
Imports ZedGraph
Imports HD48TCAL.Dizionario


Partial Public Class FormSetup


    ''' <summary>
    ''' Rebuilds the view-mode list for the model in ComboBox2. The five captions StringaTesto(23)
    ''' to StringaTesto(27) go into display, so viewMode_display can index them, and each model
    ''' family adds its own subset. The E variants show Panel5 and hide Panel7, and the others do
    ''' the reverse. A model matching no case leaves ComboBox4 empty and both panels as they were.
    ''' It also sets all seven calibration status labels to red.
    ''' </summary>
    Sub impostaTypeView()


        display(0) = StringaTesto(23)
        display(1) = StringaTesto(24)
        display(2) = StringaTesto(25)
        display(3) = StringaTesto(26)
        display(4) = StringaTesto(27)

        ComboBox4.Items.Clear()

        Select Case ComboBox2.Text

            Case Is = "HD48S01___", "HD48S01_L_"
                ComboBox4.Items.Add(StringaTesto(24))
                Panel5.Visible = False
                Panel7.Visible = True


            Case Is = "HD48S01E__", "HD48S01EL_"
                ComboBox4.Items.Add(StringaTesto(24))
                Panel5.Visible = True
                Panel7.Visible = False


            Case Is = "HD48S07___", "HD48S07_L_"
                ComboBox4.Items.Add(StringaTesto(23))
                Panel5.Visible = False
                Panel7.Visible = True


            Case Is = "HD48S07E__", "HD48S07EL_"
                ComboBox4.Items.Add(StringaTesto(23))
                Panel5.Visible = True
                Panel7.Visible = False


            Case Is = "HD48S17___", "HD48S17_L_"
                ComboBox4.Items.Add(StringaTesto(23))
                ComboBox4.Items.Add(StringaTesto(24))
                ComboBox4.Items.Add(StringaTesto(25))
                Panel5.Visible = False
                Panel7.Visible = True


            Case Is = "HD48S17E__", "HD48S17EL_"
                ComboBox4.Items.Add(StringaTesto(23))
                ComboBox4.Items.Add(StringaTesto(24))
                ComboBox4.Items.Add(StringaTesto(25))
                Panel5.Visible = True
                Panel7.Visible = False


            Case Is = "HD48S77___", "HD48S77_L_"
                ComboBox4.Items.Add(StringaTesto(23))
                ComboBox4.Items.Add(StringaTesto(26))
                ComboBox4.Items.Add(StringaTesto(27))
                Panel5.Visible = False
                Panel7.Visible = True


            Case Is = "HD48S77E__", "HD48S77EL_"
                ComboBox4.Items.Add(StringaTesto(23))
                ComboBox4.Items.Add(StringaTesto(26))
                ComboBox4.Items.Add(StringaTesto(27))
                Panel5.Visible = True
                Panel7.Visible = False


        End Select


        Try
            ' Picks the stored mode when the list is long enough for that index, and otherwise the
            ' first item. For HD48S17 (three items) with viewMode_display 4, 3 < 4 selects item 0;
            ' with 2 it selects display(2). With an empty list and a nonzero index, Items(0)
            ' throws, and the empty Catch absorbs it.
            If ComboBox4.Items.Count < viewMode_display Then
                ComboBox4.Text = ComboBox4.Items(0)
            Else
                ComboBox4.Text = display(viewMode_display)
            End If


        Catch ex As Exception

        End Try


        ''sede data apllic spegnimenti
        label36.BackColor = Color.Red
        label35.BackColor = Color.Red

        ''temperatura esterna pressione
        Label27.BackColor = Color.Red
        Label19.BackColor = Color.Red
        label87.BackColor = Color.Red
        label84.BackColor = Color.Red
        label89.BackColor = Color.Red

    End Sub

    ''' <summary>
    ''' Copies the configuration last read from the instrument (InfoStrumento, umT, InfoModbus) into
    ''' the controls. The Modbus baud, parity and wait values are indices into baud_MODBUS,
    ''' parita_MODBUS and attesa_MODBUS, so a stored 1 shows the second caption. Setting these
    ''' controls can raise their change handlers, which mark the fields as edited.
    ''' </summary>
    Sub loadValue()

        ComboBox2.Text = InfoStrumento.InstrModel
        TextBox1.Text = InfoStrumento.InstrSN


        Label10.Text = InfoStrumento.InstrFirmVer & " " & InfoStrumento.InstrFirmDate

        Label11.Text = InfoStrumento.InstrDataCalFactory
        Label13.Text = InfoStrumento.InstrDataCalUser


        ' Any umT other than "C" is shown as Fahrenheit. The spaced captions must match the ones
        ' InviaConfigurazione and SalvaConfigurazione test for.
        If umT = "C" Then
            ComboBox3.Text = " °C "
        Else
            ComboBox3.Text = " °F "
        End If


        ' Called after ComboBox2 is set, because the view-mode list it builds depends on the model
        ' text.
        impostaTypeView()


        NumericUpDown9.Value = InfoModbus.Modbus_Addr
        ComboBox22.Text = baud_MODBUS(InfoModbus.Modbus_Baud)
        ComboBox24.Text = parita_MODBUS(InfoModbus.Modbus_Parity)
        ComboBox25.Text = attesa_MODBUS(InfoModbus.Modbus_Wait)


    End Sub


    'La funzione riceve la Versione del firmware e ritorna la parte
    'principale del numero di versione e basta ,ad esempio: se Version = 5.020 
    'allora Get_FirmVer = 0520
    Private Function Get_FirmVer(ByVal Version As String) As String
        ' Each dot-separated part goes through Int and a two-digit minimum width, so longer parts
        ' are kept whole: "12.345" gives "12345". A version with no dot leaves Pos_Punto with one
        ' element, and Pos_Punto(1) throws.
        Dim FirmVer As String
        Dim Pos_Punto() As String
        Pos_Punto = Split(Version, ".")
        FirmVer = String.Format("{0:00}{1:00}", Int(Pos_Punto(0)), Int(Pos_Punto(1)))
        Return FirmVer
    End Function


    Private Sub MascheraSetup()

    End Sub
    ''' <summary>
    ''' Highlights one of four header panels (Panel6, Panel12, Panel16, Panel2 for 1 to 4) with
    ''' active-caption colors and shows its content panel. It restores the other three headers to
    ''' control colors and hides their content. Any other num changes nothing.
    ''' </summary>
    Private Sub Seleziona(ByVal num As Integer)
        Select Case num
            Case Is = 1
                Panel6.BackColor = SystemColors.ActiveCaption
                Label6.ForeColor = SystemColors.ActiveCaptionText
                Panel9.Visible = True
                Panel12.BackColor = SystemColors.Control
                Label24.ForeColor = SystemColors.ControlText
                Panel13.Visible = False
                Panel16.BackColor = SystemColors.Control
                Label47.ForeColor = SystemColors.ControlText
                Panel19.Visible = False
                Panel2.BackColor = SystemColors.Control
                Label3.ForeColor = SystemColors.ControlText
                Panel3.Visible = False

            Case Is = 2
                Panel12.BackColor = SystemColors.ActiveCaption
                Label24.ForeColor = SystemColors.ActiveCaptionText
                Panel13.Visible = True
                Panel6.BackColor = SystemColors.Control
                Label6.ForeColor = SystemColors.ControlText
                Panel9.Visible = False
                Panel16.BackColor = SystemColors.Control
                Label47.ForeColor = SystemColors.ControlText
                Panel19.Visible = False
                Panel2.BackColor = SystemColors.Control
                Label3.ForeColor = SystemColors.ControlText
                Panel3.Visible = False

            Case Is = 3
                Panel16.BackColor = SystemColors.ActiveCaption
                Label47.ForeColor = SystemColors.ActiveCaptionText
                Panel19.Visible = True
                Panel6.BackColor = SystemColors.Control
                Label6.ForeColor = SystemColors.ControlText
                Panel9.Visible = False
                Panel12.BackColor = SystemColors.Control
                Label24.ForeColor = SystemColors.ControlText
                Panel13.Visible = False
                Panel2.BackColor = SystemColors.Control
                Label3.ForeColor = SystemColors.ControlText
                Panel3.Visible = False

            Case Is = 4
                Panel2.BackColor = SystemColors.ActiveCaption
                Label3.ForeColor = SystemColors.ActiveCaptionText
                Panel3.Visible = True
                Panel6.BackColor = SystemColors.Control
                Label6.ForeColor = SystemColors.ControlText
                Panel9.Visible = False
                Panel12.BackColor = SystemColors.Control
                Label24.ForeColor = SystemColors.ControlText
                Panel13.Visible = False
                Panel16.BackColor = SystemColors.Control
                Label47.ForeColor = SystemColors.ControlText
                Panel19.Visible = False

        End Select

    End Sub
    Private Sub button_2_Click(sender As Object, e As EventArgs) Handles button_2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The panel, its label and its picture all route here, so a click anywhere on the header
    ''' selects section 1. The next three handlers do the same for sections 2 to 4.
    ''' </summary>
    Private Sub Panel6_Click(sender As Object, e As EventArgs) Handles Panel6.Click, Label6.Click, PictureBox3.Click
        Seleziona(1)
    End Sub
    Private Sub Panel12_Click(sender As Object, e As EventArgs) Handles Panel12.Click, Label24.Click, PictureBox6.Click
        Seleziona(2)
    End Sub
    Private Sub Panel16_Click(sender As Object, e As EventArgs) Handles Panel16.Click, Label47.Click, PictureBox8.Click
        Seleziona(3)
    End Sub
    Private Sub Panel2_Click(sender As Object, e As EventArgs) Handles Panel2.Click, Label3.Click, PictureBox1.Click
        Seleziona(4)
    End Sub
    ''' <summary>
    ''' Scrolls Panel1 by two thirds of the wheel delta. A notch of 120 moves 80 units, and a
    ''' positive delta scrolls up because it is subtracted from Value.
    ''' </summary>
    Private Sub FormSetup_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        If e.Delta >= 0 Then
            If Panel1.VerticalScroll.Value - e.Delta / 1.5 >= Panel1.VerticalScroll.Minimum And Panel1.VerticalScroll.Value - e.Delta / 1.5 <= Panel1.VerticalScroll.Maximum Then
                Panel1.VerticalScroll.Value -= e.Delta / 1.5
            Else
                ' Scrolling up past the top clamps to Minimum: Value 30 with delta 120 would give
                ' -50, so Minimum is used instead.
                Panel1.VerticalScroll.Value = Panel1.VerticalScroll.Minimum
            End If
        Else
            ' Scrolling down past Maximum is ignored rather than clamped, so Value stays where it
            ' is.
            If Panel1.VerticalScroll.Value - e.Delta / 1.5 >= Panel1.VerticalScroll.Minimum And Panel1.VerticalScroll.Value - e.Delta / 1.5 <= Panel1.VerticalScroll.Maximum Then
                Panel1.VerticalScroll.Value -= e.Delta / 1.5
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns the current controls into listaComandiSetup, one command per line ended by vbCr, then
    ''' sets fg_inviaConfigurazione; it writes to no port itself. No Select Case here has a Case
    ''' Else, so a control whose text matches no caption adds no line.
    ''' </summary>
    Private Sub InviaConfigurazione()


        If VerificoDatiInseriti() Then


            listaComandiSetup = ""
            ' The list opens with CAL START and a T2 line carrying the model text, such as
            ' "T2HD48S17___". A second CAL START later comes before the T1 line.
            listaComandiSetup += "CAL START" & vbCr

            'G0
            listaComandiSetup += "T" & "2" & ComboBox2.Text & vbCr

            'CU0
            Select Case ComboBox4.Text

                ' View-mode captions 23 to 27 map to U3 to U7. That is three above the 0 to 4
                ' codes SalvaConfigurazione writes to file for the same captions.
                Case Is = StringaTesto(23)
                    listaComandiSetup += "U3" & vbCr

                Case Is = StringaTesto(24)
                    listaComandiSetup += "U4" & vbCr

                Case Is = StringaTesto(25)
                    listaComandiSetup += "U5" & vbCr

                Case Is = StringaTesto(26)
                    listaComandiSetup += "U6" & vbCr

                Case Is = StringaTesto(27)
                    listaComandiSetup += "U7" & vbCr

            End Select


            'G1
            listaComandiSetup += "CAL START" & vbCr
            ' The serial number follows the fixed Do35 prefix, so serial 12345 sends
            ' "T1Do3512345".
            listaComandiSetup += "T" & "1" & "Do" & "35" & TextBox1.Text & vbCr


            'G2
            If ComboBox3.Text = " °C " Then
                listaComandiSetup += "U0" & vbCr
            Else
                listaComandiSetup += "U1" & vbCr
            End If


            'CU5A
            Dim tmp_stringa_modbus_Addr As String = ""
            ' Pads the address to three digits, so 7 becomes "MA 007".
            tmp_stringa_modbus_Addr = String.Format("{0:000}", CInt(NumericUpDown9.Value))
            listaComandiSetup += "MA" & " " & tmp_stringa_modbus_Addr & vbCr

            'tabSerialModbus
            Select Case ComboBox22.Text
                ' Baud, parity and wait send the index of the matching caption in baud_MODBUS,
                ' parita_MODBUS and attesa_MODBUS. This is the inverse of the lookup in loadValue.
                Case Is = baud_MODBUS(0)
                    listaComandiSetup += "MB" & " " & "0" & vbCr
                Case Is = baud_MODBUS(1)
                    listaComandiSetup += "MB" & " " & "1" & vbCr
            End Select


            Select Case ComboBox24.Text
                Case parita_MODBUS(0)
                    listaComandiSetup += "MP" & " " & "0" & vbCr
                Case parita_MODBUS(1)
                    listaComandiSetup += "MP" & " " & "1" & vbCr
                Case parita_MODBUS(2)
                    listaComandiSetup += "MP" & " " & "2" & vbCr
                Case parita_MODBUS(3)
                    listaComandiSetup += "MP" & " " & "3" & vbCr
                Case parita_MODBUS(4)
                    listaComandiSetup += "MP" & " " & "4" & vbCr
                Case parita_MODBUS(5)
                    listaComandiSetup += "MP" & " " & "5" & vbCr
            End Select


            Select Case ComboBox25.Text
                Case attesa_MODBUS(0)
                    listaComandiSetup += "MW" & " " & "0" & vbCr
                Case attesa_MODBUS(1)
                    listaComandiSetup += "MW" & " " & "1" & vbCr
            End Select


            ' Set only once the whole list is built, so the flag never marks a partial
            ' listaComandiSetup.
            fg_inviaConfigurazione = True




        Else
            ' Reached only when VerificoDatiInseriti returns False; then nothing is built or
            ' flagged.
            MessageBox.Show(StringaTesto(28), "HD4817CAL", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)

        End If


    End Sub

    ''' <summary>
    ''' Gate checked by InviaConfigurazione before it builds commands. It returns True with no
    ''' checks.
    ''' </summary>
    Private Function VerificoDatiInseriti() As Boolean

        Return True

    End Function
    ''' <summary>
    ''' Starts a read without waiting for it. Clearing fg_let arms the one-shot branch in
    ''' Timer1_Tick, and fg_leggiSetup requests the read. The wait cursor stays until Timer1_Tick
    ''' sees fg_leggiSetup back at False and loads the values.
    ''' </summary>
    Public Sub leggiConfigurazione()
        fg_let = False
        Me.Cursor = Cursors.WaitCursor

        ' Viene fatta la richiesta di lettura, ma è necessario attendere l'esito 
        ' della lettura prima di poter eseguire le conversioni di unita' fisiche per l'HMI
        fg_leggiSetup = True


    End Sub
    Private Sub Set_SetupStrumento()

    End Sub
    ''' <summary>
    ''' Encodes the controls into strConf as seven fields, each followed by ";", in this order:
    ''' model, view code, unit, address, baud, parity, wait. Model HD48S17___, third view caption,
    ''' Celsius, address 7 and the first entries of the Modbus lists give
    ''' "HD48S17___;2;0;007;0;0;0;". It always returns True. A control matching no case leaves its
    ''' field empty, giving ";;".
    ''' </summary>
    Public Function SalvaConfigurazione() As Boolean

        SalvaConfigurazione = True


        ' Eight slots are allocated, but only indices 0 to 6 are filled and joined.
        Dim vet_cmd(7) As String

        'G0
        vet_cmd(0) = ComboBox2.Text

        Select Case ComboBox4.Text

            Case Is = StringaTesto(23)
                vet_cmd(1) = "0"

            Case Is = StringaTesto(24)
                vet_cmd(1) = "1"

            Case Is = StringaTesto(25)
                vet_cmd(1) = "2"

            Case Is = StringaTesto(26)
                vet_cmd(1) = "3"

            Case Is = StringaTesto(27)
                vet_cmd(1) = "4"


        End Select

        'G2
        If ComboBox3.Text = " °C " Then
            vet_cmd(2) = "0"
        Else
            vet_cmd(2) = "1"
        End If


        'CU5A
        vet_cmd(3) = String.Format("{0:000}", CInt(NumericUpDown9.Value))


        'tabSerialModbus
        Select Case ComboBox22.Text
            Case Is = baud_MODBUS(0)
                vet_cmd(4) = "0"
            Case Is = baud_MODBUS(1)
                vet_cmd(4) = "1"
        End Select


        Select Case ComboBox24.Text
            Case parita_MODBUS(0)
                vet_cmd(5) = "0"
            Case parita_MODBUS(1)
                vet_cmd(5) = "1"
            Case parita_MODBUS(2)
                vet_cmd(5) = "2"
            Case parita_MODBUS(3)
                vet_cmd(5) = "3"
            Case parita_MODBUS(4)
                vet_cmd(5) = "4"
            Case parita_MODBUS(5)
                vet_cmd(5) = "5"
        End Select


        Select Case ComboBox25.Text
            Case attesa_MODBUS(0)
                vet_cmd(6) = "0"
            Case attesa_MODBUS(1)
                vet_cmd(6) = "1"
        End Select


        strConf = ""
        For i As Integer = 0 To 6
            strConf += vet_cmd(i) & ";"
        Next

    End Function
    ''' <summary>
    ''' Reads the whole file, trims it and splits on ";". The trailing ";" written by
    ''' SalvaConfigurazione yields an empty last element, which caricaValori ignores because it
    ''' reads only indices 0 to 6. A file with fewer than seven fields makes caricaValori throw, and
    ''' Button2_Click catches that.
    ''' </summary>
    Private Sub parserConf(path As String)

        Dim FileSplittato() As String
        Dim filename As FileInfo = New FileInfo(path)
        Dim sr As String = File.ReadAllText(path).Trim()

        FileSplittato = sr.Split(CChar(";"))
        caricaValori(FileSplittato)


    End Sub
    ''' <summary>
    ''' Inverse of SalvaConfigurazione: each field code is turned back into the caption its control
    ''' shows. Setting these controls can fire their change handlers, so a loaded file marks fields
    ''' as edited and enables button_1.
    ''' </summary>
    Private Sub caricaValori(campi() As String)


        ComboBox2.Text = campi(0).Trim


        Select Case campi(1).Trim
            Case Is = "0"
                ComboBox4.Text = StringaTesto(23)
            Case Is = "1"
                ComboBox4.Text = StringaTesto(24)
            Case Is = "2"
                ComboBox4.Text = StringaTesto(25)
            Case Is = "3"
                ComboBox4.Text = StringaTesto(26)
            Case Is = "4"
                ComboBox4.Text = StringaTesto(27)
        End Select


        ' Any unit code other than "0", including an empty field, becomes Fahrenheit.
        If campi(2).Trim = "0" Then
            ComboBox3.Text = " °C "
        Else
            ComboBox3.Text = " °F "
        End If


        ' Convert.ToDecimal turns "007" into 7. Text that is not a number throws FormatException,
        ' and a value outside the NumericUpDown range throws ArgumentOutOfRangeException.
        NumericUpDown9.Value = Convert.ToDecimal(campi(3).Trim)


        Dim baud As String = campi(4)
        Select Case baud
            Case Is = "0"
                ComboBox22.Text = baud_MODBUS(0)
            Case Is = "1"
                ComboBox22.Text = baud_MODBUS(1)
        End Select


        Dim parity As String = campi(5).Trim
        Select Case parity
            Case Is = "0"
                ComboBox24.Text = parita_MODBUS(0)
            Case Is = "1"
                ComboBox24.Text = parita_MODBUS(1)
            Case Is = "2"
                ComboBox24.Text = parita_MODBUS(2)
            Case Is = "3"
                ComboBox24.Text = parita_MODBUS(3)
            Case Is = "4"
                ComboBox24.Text = parita_MODBUS(4)
            Case Is = "5"
                ComboBox24.Text = parita_MODBUS(5)
        End Select


        Dim attesa As String = campi(6).Trim
        Select Case attesa
            Case Is = "0"
                ComboBox25.Text = attesa_MODBUS(0)
            Case Is = "1"
                ComboBox25.Text = attesa_MODBUS(1)
        End Select


    End Sub
    ''' <summary>
    ''' Lets the user pick a .txt file and loads it into the controls through parserConf. Any
    ''' exception from reading or parsing shows messages 586 and 587. Fields set before the failing
    ''' one keep their new values.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        With OpenFileDialog1
            .FileName = "*.txt"
            .InitialDirectory = DirectoryDati
            .Filter = StringaTesto(1546) & " (*.txt)|*.txt"
            .FilterIndex = 1
            .Title = StringaTesto(1546)
        End With

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                Dim sFile As String = OpenFileDialog1.SafeFileName
                Dim sPath As String = OpenFileDialog1.FileName

                'controllo il tipo selezionato
                Dim myFile As FileInfo = New FileInfo(sPath)

                If myFile.Extension = ".txt" Then
                    parserConf(OpenFileDialog1.FileName)
                End If

            Catch ex As Exception
                MessageBox.Show(StringaTesto(586), StringaTesto(587), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Builds strConf through SalvaConfigurazione, asks where to save it, then overwrites that file
    ''' with the string.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim sFile As String = ""
        If SalvaConfigurazione() Then

            With SaveFileDialog1
                .InitialDirectory = DirectoryDati
                .DefaultExt = "txt"
                .FileName = sFile
                .Filter = StringaTesto(1546) & " (*.txt)|*.txt"
                .FilterIndex = 1
                .OverwritePrompt = True
                .Title = StringaTesto(1546)
            End With

            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Try
                    sFile = SaveFileDialog1.FileName
                    ' SaveFileDialog returns an absolute path, and Path.Combine returns its second
                    ' argument when that is rooted. So the file goes exactly where the user chose,
                    ' not under My Documents.
                    Dim fullpath As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, sFile)

                    Dim outString As String
                    outString = ""
                    outString += strConf
                    My.Computer.FileSystem.WriteAllText(fullpath, outString, False)

                Catch ex As Exception
                    ' Write errors are rethrown and leave this handler.
                    Throw ex
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stays disabled until one of the field change handlers below sets it Enabled again.
    ''' </summary>
    Private Sub button_1_Click(sender As Object, e As EventArgs) Handles button_1.Click
        button_1.Enabled = False
        InviaConfigurazione()
    End Sub
    ''' <summary>
    ''' Timer1_Tick re-enables it once the read finishes.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Button1.Enabled = False
        leggiConfigurazione()
    End Sub
    ''' <summary>
    ''' Changing the model rebuilds the view-mode list, which also resets the calibration labels to
    ''' red. Like each handler below, it shows the field's marker picture, enables button_1 and sets
    ''' fg_modifyvalue.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        impostaTypeView()
        PicG0.Visible = True
        button_1.Enabled = True
        fg_modifyvalue = True
    End Sub
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        PicG2.Visible = True
        button_1.Enabled = True
        fg_modifyvalue = True
    End Sub
    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        PicCU01.Visible = True
        button_1.Enabled = True
        fg_modifyvalue = True
    End Sub
    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox4.SelectedIndexChanged
        PictureBox5.Visible = True
        button_1.Enabled = True
        fg_modifyvalue = True
    End Sub


    Private Sub NumericUpDown9_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown9.ValueChanged
        PicCU5A.Visible = True
        button_1.Enabled = True
        fg_modifyvalue = True
    End Sub
    Private Sub ComboBox22_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox22.SelectedIndexChanged
        PicCU5B.Visible = True
        button_1.Enabled = True
        fg_modifyvalue = True
    End Sub
    Private Sub ComboBox24_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox24.SelectedIndexChanged
        PicCU5M.Visible = True
        button_1.Enabled = True
        fg_modifyvalue = True
    End Sub
    Private Sub ComboBox25_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox25.SelectedIndexChanged
        PicCU5W.Visible = True
        button_1.Enabled = True
        fg_modifyvalue = True
    End Sub
    ''' <summary>
    ''' Polls for the end of a read started by leggiConfigurazione. fg_let is set to True before
    ''' loading, so the body runs once per read even though the timer keeps ticking.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        If fg_let = False Then
            If fg_leggiSetup = False Then
                fg_let = True
                loadValue()
                ' The read is over: the shown values are the transmitter's, not edits.
                Reset_BackColor()
                Button1.Enabled = True
                Me.Cursor = Cursors.Default
            End If
        End If

    End Sub
    ''' <summary>
    ''' Each time the form is shown, it starts a fresh read from the instrument.
    ''' </summary>
    Private Sub FormSetup_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        leggiConfigurazione()
    End Sub
    ''' <summary>
    ''' Builds a 12-digit timestamp from the local clock: two digits each for year, month, day,
    ''' hour, minute and second. The year is padded to four digits first, and Substring(2) keeps its
    ''' last two.
    ''' </summary>
    Private Function data_ora() As String
        Dim tmp_anno As String = ""
        Dim data As Date = Now()

        tmp_anno = String.Format("{0:0000}", data.Year)
        tmp_anno = tmp_anno.Substring(2)
        Dim dataora As String = tmp_anno & String.Format("{0:00}", data.Month) & String.Format("{0:00}", data.Day) & String.Format("{0:00}", data.Hour) & String.Format("{0:00}", data.Minute) & String.Format("{0:00}", data.Second)
        Return dataora
    End Function
    ''' <summary>
    ''' Turns Label27 red and queues CAL START followed by O1 and the timestamp on FormModbus's
    ''' command list. The six handlers below follow the same pattern with O2 to O7.
    ''' </summary>
    Private Sub button30_Click(sender As Object, e As EventArgs) Handles button30.Click
        Label27.BackColor = Color.Red
        button30.Enabled = False



        FormModbus.ListBox_SerCmd.Items.Add("CAL START")

        ' The O command carries the send time from data_ora: "O1 " followed by 12 digits.
        FormModbus.ListBox_SerCmd.Items.Add("O1" & " " & data_ora())


    End Sub
    Private Sub button31_Click(sender As Object, e As EventArgs) Handles button31.Click
        Label19.BackColor = Color.Red
        button31.Enabled = False


        FormModbus.ListBox_SerCmd.Items.Add("CAL START")

        FormModbus.ListBox_SerCmd.Items.Add("O2" & " " & data_ora())

    End Sub
    Private Sub button55_Click(sender As Object, e As EventArgs) Handles button55.Click
        label35.BackColor = Color.Red
        button55.Enabled = False


        FormModbus.ListBox_SerCmd.Items.Add("CAL START")

        FormModbus.ListBox_SerCmd.Items.Add("O3" & " " & data_ora())

    End Sub
    Private Sub button56_Click(sender As Object, e As EventArgs) Handles button56.Click
        label36.BackColor = Color.Red
        button56.Enabled = False


        FormModbus.ListBox_SerCmd.Items.Add("CAL START")

        FormModbus.ListBox_SerCmd.Items.Add("O4" & " " & data_ora())

    End Sub
    ''' <summary>
    ''' button83 sends O5 and button82 sends O6, so the button numbers do not follow the command
    ''' order.
    ''' </summary>
    Private Sub button83_Click(sender As Object, e As EventArgs) Handles button83.Click
        label84.BackColor = Color.Red
        button83.Enabled = False


        FormModbus.ListBox_SerCmd.Items.Add("CAL START")

        FormModbus.ListBox_SerCmd.Items.Add("O5" & " " & data_ora())

    End Sub
    Private Sub button82_Click(sender As Object, e As EventArgs) Handles button82.Click
        label87.BackColor = Color.Red
        button82.Enabled = False


        FormModbus.ListBox_SerCmd.Items.Add("CAL START")

        FormModbus.ListBox_SerCmd.Items.Add("O6" & " " & data_ora())

    End Sub
    Private Sub button84_Click(sender As Object, e As EventArgs) Handles button84.Click
        label89.BackColor = Color.Red
        button84.Enabled = False


        FormModbus.ListBox_SerCmd.Items.Add("CAL START")

        FormModbus.ListBox_SerCmd.Items.Add("O7" & " " & data_ora())

    End Sub
    ''' <summary>
    ''' Shows each calibration status label green where its statoCalibrazione flag is set and red
    ''' where it is not.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Each label pairs with its button's O command: Label27 with O1, Label19 with O2, label35
        ' with O3, label36 with O4, label84 with O5, label87 with O6, label89 with O7. The buttons
        ' and impostaTypeView only ever set these labels red.
        Label27.BackColor = If(statoCalibrazione.cal100ohm, Color.Green, Color.Red)
        Label19.BackColor = If(statoCalibrazione.cal138_51ohm, Color.Green, Color.Red)
        label35.BackColor = If(statoCalibrazione.calRH_75, Color.Green, Color.Red)
        label36.BackColor = If(statoCalibrazione.calRH_33, Color.Green, Color.Red)
        label84.BackColor = If(statoCalibrazione.calNTC_m30, Color.Green, Color.Red)
        label87.BackColor = If(statoCalibrazione.calNTC_0, Color.Green, Color.Red)
        label89.BackColor = If(statoCalibrazione.calNTC_80, Color.Green, Color.Red)
    End Sub




End Class
