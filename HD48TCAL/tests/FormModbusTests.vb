''' <summary>
''' Exercises FormModbus against a transmitter started by a bash script. Collega writes the script's
''' port into LastCOM.txt, connects the shared FormModbus instance and checks that it reports
''' connected, and each test closes the form in Finally. The tests drive GestioneComandi one call at
''' a time: with fg_inviaConfigurazione set, a call turns listaComandiSetup into queued lines, and
''' each later call sends one queued command and leaves the reply in DatoRicevuto. With
''' fg_leggiSetup set, a call sends G0 and fills the instrument globals. Failures are checked
''' through message-box texts and the connection state.
''' </summary>
Public Class FormModbusTests

    ''' <summary>
    ''' Starts a stand-in transmitter, points LastCOM.txt at it and connects FormModbus to it.
    ''' </summary>
    Private Function Collega() As FormModbus
        Inizializzazioni()
        ' The script's last printed line is the port name, and ";115200" completes the port;baud
        ' pair that LastCOM.txt holds.
        IO.File.WriteAllText(DirectoryIni & "LastCOM.txt", AvviaStub("transmitter.sh", "HD48S17___", "vbtest") & ";115200")
        Dim f As FormModbus = Global.HD48TCAL.My.MyProject.Forms.FormModbus
        f.Show()
        f.Connetti()
        Assert.Equal(CONNESSO, statoConnessione)
        Assert.Equal(StringaTesto(1169), f.LabelStato.Text)
        Return f
    End Function

    <Fact>
    Sub Configurazione_VaInCoda_RaggiungeLoStrumento_ELaLetturaG0LaMostra()
        Dim f As FormModbus = Collega()
        Try
            ' Each of the six commands ends with vbCr, so the first call queues exactly six items.
            listaComandiSetup = "CAL START" & vbCr & "T2HD48S77E__" & vbCr & "U1" & vbCr & "U6" & vbCr & "MA 007" & vbCr & "MP 3" & vbCr
            fg_inviaConfigurazione = True
            f.GestioneComandi()
            Assert.False(fg_inviaConfigurazione)
            Assert.Equal({"CAL START", "T2HD48S77E__", "U1", "U6", "MA 007", "MP 3"}, f.ListBox_SerCmd.Items.Cast(Of String)())

            ' One call sends one queued command, so six calls empty the queue.
            For i As Integer = 1 To 6
                f.GestioneComandi()
                Assert.Equal("OK", DatoRicevuto)
            Next
            Assert.Empty(f.ListBox_SerCmd.Items)
            ' The log named after the "vbtest" argument given in Collega shows that the command
            ' reached the transmitter.
            Assert.Contains("MA 007", IO.File.ReadAllLines("/tmp/vbtest.log"))

            fg_leggiSetup = True
            f.GestioneComandi()
            Assert.False(fg_leggiSetup)
            Assert.Equal("G0", DatoSpedito)
            Assert.Equal("HD48S77E__", InfoStrumento.InstrModel)
            Assert.Equal("12345678", InfoStrumento.InstrSN)
            Assert.Equal("F", umT)
            Assert.Equal(3, viewMode_display)
            ' These follow from the transmitter's G0 answer after the commands above; for example,
            ' MA 007 gives address 7 and MP 3 gives parity 3.
            Assert.Equal(7, InfoModbus.Modbus_Addr)
            Assert.Equal(1, InfoModbus.Modbus_Baud)
            Assert.Equal(3, InfoModbus.Modbus_Parity)
            Assert.Equal(0, InfoModbus.Modbus_Wait)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub SoloUnOKaO1_SegnaLaCalibrazione100ohm()
        Dim f As FormModbus = Collega()
        Try
            statoCalibrazione = New infoCal
            ' The bare O1 is answered ERR and leaves cal100ohm False. Only the O1 with a 12-digit
            ' time gets OK and sets it.
            f.ListBox_SerCmd.Items.Add("O1")
            f.ListBox_SerCmd.Items.Add("O1 261215103000")
            f.GestioneComandi()
            Assert.Equal("ERR", DatoRicevuto)
            Assert.False(statoCalibrazione.cal100ohm)
            f.GestioneComandi()
            Assert.Equal("OK", DatoRicevuto)
            Assert.True(statoCalibrazione.cal100ohm)
            Assert.False(statoCalibrazione.cal138_51ohm)
            Assert.Empty(f.ListBox_SerCmd.Items)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub PortaCheNonSiApre_ONessunaRisposta_Disconnettono()
        Dim f As FormModbus = Collega()
        Try
            ' The transmitter stops answering; the cable stays.
            Process.GetProcessById(CInt(IO.File.ReadAllLines("/tmp/vbtest.pids")(1))).Kill()
            f.ListBox_SerCmd.Items.Add("GI")
            ' Clicking OK lets GestioneComandi return past the error box, and the box text is kept
            ' for the check.
            Using risposta As New RispostaMessaggi("OK")
                f.GestioneComandi()
                Assert.Contains(StringaTesto(1439), risposta.Testi)
            End Using
            Assert.Equal(NON_CONNESSO, statoConnessione)
            Assert.Equal(StringaTesto(1167), f.LabelStato.Text)

            ' Nothing answers at this path, so Connetti cannot open the port and shows text 1438.
            S_portname = "/tmp/nessuna-porta"
            Using risposta As New RispostaMessaggi("OK")
                f.Connetti()
                Assert.Contains(StringaTesto(1438), risposta.Testi)
            End Using
            Assert.Equal(NON_CONNESSO, statoConnessione)
        Finally
            f.Close()
        End Try
    End Sub

End Class
