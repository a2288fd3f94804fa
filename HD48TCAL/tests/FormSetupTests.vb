' FormSetup through the real form: settings file, sending, reading, display modes, calibration.
Public Class FormSetupTests
    Implements IDisposable

    Private f As FormSetup

    Sub New()
        Inizializzazioni()
        Ripristina()
    End Sub

    ''' <summary>
    ''' The globals these tests touch, as a fresh start has them (other test classes set them too).
    ''' </summary>
    Private Sub Ripristina()
        tipoUtilizzo = "U" : fg_leggiSetup = False : fg_inviaConfigurazione = False : fg_setup = False
        listaComandiSetup = "" : umT = "" : viewMode_display = 0
        InfoStrumento = New info : InfoModbus = New infoM : statoCalibrazione = New infoCal
        Global.HD48TCAL.My.MyProject.Forms.FormModbus.ListBox_SerCmd.Items.Clear()
    End Sub

    ''' <summary>
    ''' Shows a new FormSetup in the given mode (U or A), so Load fills its lists and Shown asks a read.
    ''' </summary>
    Private Sub Apri(modo As String)
        Chiudi()
        tipoUtilizzo = modo
        f = New FormSetup()
        f.Show()
        Application.DoEvents()
    End Sub

    Private Sub Chiudi()
        If f Is Nothing Then Return
        fg_modifyvalue = False
        If Not f.IsDisposed Then f.Close()
        f.Dispose()
        f = Nothing
    End Sub

    ''' <summary>
    ''' Calls a member of the form by name, private ones too.
    ''' </summary>
    Private Function Chiama(nome As String, ParamArray argomenti() As Object) As Object
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance
        Return GetType(FormSetup).GetMethod(nome, flags).Invoke(f, argomenti)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Chiudi()
        Ripristina()
    End Sub

    ''' <summary>
    ''' Model, display, unit, address, baud, parity and wait as the controls show them.
    ''' </summary>
    Private Function Valori() As String()
        Return {f.ComboBox2.Text, f.ComboBox4.Text, f.ComboBox3.Text, CStr(f.NumericUpDown9.Value), f.ComboBox22.Text, f.ComboBox24.Text, f.ComboBox25.Text}
    End Function

    Private Sub Imposta(modello As String, modo As Integer, unita As String, indirizzo As Integer, baud As Integer, parita As Integer, attesa As Integer)
        f.ComboBox2.Text = modello
        f.ComboBox4.Text = StringaTesto(23 + modo)
        f.ComboBox3.Text = unita
        f.NumericUpDown9.Value = indirizzo
        f.ComboBox22.Text = baud_MODBUS(baud)
        f.ComboBox24.Text = parita_MODBUS(parita)
        f.ComboBox25.Text = attesa_MODBUS(attesa)
    End Sub

    <Fact>
    Sub FileImpostazioni_SalvaERilegge_EUnFileCortoSiFermaAlCampoMancante()
        Apri("U")
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        Try
            Imposta("HD48S17___", 2, " °F ", 7, 1, 3, 1)
            Dim attesi() As String = Valori()
            Assert.Equal({"HD48S17___", StringaTesto(25), " °F ", "7", "19200", StringaTesto(1528), StringaTesto(1541)}, attesi)
            Assert.True(f.SalvaConfigurazione())
            Assert.Equal("HD48S17___;2;1;007;1;3;1;", f.strConf)
            IO.File.WriteAllText(file, f.strConf & vbCrLf)

            Imposta("HD48S77E__", 3, " °C ", 200, 0, 0, 0)
            Chiama("parserConf", file)
            Assert.Equal(attesi, Valori())

            ' Seven fields are needed: the fields before the missing fifth are loaded, the rest stay.
            IO.File.WriteAllText(file, "HD48S07___;0;0;005")
            Dim errore = Assert.Throws(Of Reflection.TargetInvocationException)(Function() Chiama("parserConf", file))
            Assert.IsType(Of IndexOutOfRangeException)(errore.InnerException)
            Assert.Equal({"HD48S07___", StringaTesto(23), " °C ", "5", "19200", StringaTesto(1528), StringaTesto(1541)}, Valori())
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Sub Invio_ConPulsanteOSiAllaChiusura_PreparaIComandi_NoChiudeSenzaInviare()
        Apri("U")
        Imposta("HD48S17___", 2, " °C ", 7, 0, 2, 1)
        f.TextBox1.Text = "12345678"
        Assert.True(fg_modifyvalue)
        Assert.True(f.button_1.Enabled)

        f.button_1.PerformClick()
        Assert.Equal("CAL START" & vbCr & "T2HD48S17___" & vbCr & "U5" & vbCr & "CAL START" & vbCr & "T1Do3512345678" & vbCr &
                     "U0" & vbCr & "MA 007" & vbCr & "MB 0" & vbCr & "MP 2" & vbCr & "MW 1" & vbCr, listaComandiSetup)
        Assert.True(fg_inviaConfigurazione)
        Assert.False(f.button_1.Enabled)

        ' With edits, closing asks: Yes sends again and keeps the form open, No closes it.
        listaComandiSetup = "" : fg_inviaConfigurazione = False
        Using risposta As New RispostaMessaggi("Yes")
            f.Close()
            Assert.Contains(StringaTesto(1559), risposta.Testi)
        End Using
        Assert.False(f.IsDisposed)
        Assert.True(fg_inviaConfigurazione)
        Assert.StartsWith("CAL START" & vbCr & "T2HD48S17___" & vbCr, listaComandiSetup)

        listaComandiSetup = "" : fg_inviaConfigurazione = False
        Using New RispostaMessaggi("No")
            f.Close()
        End Using
        Assert.True(f.IsDisposed)
        Assert.False(fg_inviaConfigurazione)
        Assert.Equal("", listaComandiSetup)
    End Sub

    <Fact>
    Sub Modello_ElencaLeSueVisualizzazioni_EMostraIlSuoPannello()
        Apri("A")
        ' The header of the fourth section shows the calibration tabs in place of the first section.
        Chiama("Panel2_Click", Nothing, EventArgs.Empty)
        Assert.True(f.Panel3.Visible)
        Assert.False(f.Panel9.Visible)
        f.TabControl1.SelectedIndex = 1

        f.ComboBox2.Text = "HD48S77E__"
        Assert.Equal({StringaTesto(23), StringaTesto(26), StringaTesto(27)}, f.ComboBox4.Items.Cast(Of String)())
        Assert.True(f.Panel5.Visible)
        Assert.False(f.Panel7.Visible)

        ' No model offers no display mode.
        f.ComboBox2.SelectedIndex = -1
        Assert.Empty(f.ComboBox4.Items)
    End Sub

    <Fact>
    Sub Calibrazione_SoloAdminHaIPulsantiTecnici_IlPulsanteAccodaEVaRosso_LaSchedaMostraVerde()
        Dim amministrativi = Function() New Control() {f.button83, f.button82, f.button84, f.ComboBox2, f.TextBox1, f.button30, f.button31}
        Apri("U")
        Assert.All(amministrativi(), Sub(c) Assert.False(c.Enabled, c.Name))
        Apri("A")
        Assert.All(amministrativi(), Sub(c) Assert.True(c.Enabled, c.Name))

        Dim coda As ListBox = Global.HD48TCAL.My.MyProject.Forms.FormModbus.ListBox_SerCmd
        Dim prima As Date = Now.AddSeconds(-1)
        Chiama("button55_Click", Nothing, EventArgs.Empty)
        Chiama("button83_Click", Nothing, EventArgs.Empty)
        Dim comandi() As String = coda.Items.Cast(Of String)().ToArray()
        Assert.Equal(4, comandi.Length)
        Assert.Equal("CAL START", comandi(0))
        Assert.Equal("CAL START", comandi(2))
        Assert.Matches("^O3 \d{12}$", comandi(1))
        Assert.Matches("^O5 \d{12}$", comandi(3))
        Dim ora As Date = Date.ParseExact(comandi(1).Substring(3), "yyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)
        Assert.InRange(ora, prima, Now.AddSeconds(1))
        Assert.Equal(Color.Red, f.label35.BackColor)
        Assert.Equal(Color.Red, f.label84.BackColor)
        Assert.False(f.button55.Enabled)
        Assert.False(f.button83.Enabled)

        ' The transmitter took O3 only: changing tab shows it green and the others red.
        statoCalibrazione.calRH_75 = True
        f.TabControl1.SelectedIndex = 1
        Assert.Equal(Color.Green, f.label35.BackColor)
        For Each etichetta In {f.Label27, f.Label19, f.label36, f.label84, f.label87, f.label89}
            Assert.Equal(Color.Red, etichetta.BackColor)
        Next
    End Sub

    <Fact>
    Sub Lettura_AFineLetturaIlTimerMostraIValoriDelloStrumento_UnaVolta()
        Apri("U")
        InfoStrumento = New info With {.InstrModel = "HD48S77___", .InstrSN = "87654321", .InstrFirmVer = "1.02",
            .InstrFirmDate = "2024/05/06", .InstrDataCalFactory = "2024/05/07", .InstrDataCalUser = "2024/05/08"}
        umT = "F" : viewMode_display = 3
        InfoModbus = New infoM With {.Modbus_Addr = 12, .Modbus_Baud = 1, .Modbus_Parity = 4, .Modbus_Wait = 1}

        ' While the read is pending the timer leaves the controls alone.
        Chiama("Timer1_Tick", Nothing, EventArgs.Empty)
        Assert.Equal("", f.ComboBox2.Text)

        fg_leggiSetup = False
        Chiama("Timer1_Tick", Nothing, EventArgs.Empty)
        Assert.Equal({"HD48S77___", StringaTesto(26), " °F ", "12", "19200", StringaTesto(1529), StringaTesto(1541)}, Valori())
        Assert.Equal("87654321", f.TextBox1.Text)
        Assert.Equal({"1.02 2024/05/06", "2024/05/07", "2024/05/08"}, {f.Label10.Text, f.Label11.Text, f.Label13.Text})

        ' The loaded values are not edits; the read button is enabled again.
        Assert.False(fg_modifyvalue)
        Assert.False(f.button_1.Enabled)
        Assert.True(f.Button1.Enabled)

        ' A later tick does not load again until Button1 asks a new read.
        InfoStrumento.InstrSN = "11111111"
        Chiama("Timer1_Tick", Nothing, EventArgs.Empty)
        Assert.Equal("87654321", f.TextBox1.Text)
        f.Button1.PerformClick()
        Assert.True(fg_leggiSetup)
        Assert.False(f.Button1.Enabled)
        fg_leggiSetup = False
        Chiama("Timer1_Tick", Nothing, EventArgs.Empty)
        Assert.Equal("11111111", f.TextBox1.Text)
    End Sub

End Class
