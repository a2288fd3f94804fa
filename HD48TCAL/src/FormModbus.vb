''' <summary>
''' The link to a MODBUS transmitter: opens the port named in LastCOM.txt and, on every tick of
''' Timer1, exchanges one command line with the transmitter.
''' </summary>
Public Class FormModbus

    Private Sub FormModbus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = StringaTesto(1578)
        ButtonSetup.Text = StringaTesto(1548)

        ' LastCOM.txt holds "port;baud", for example "COM1;115200".
        Dim campi() As String = IO.File.ReadAllText(DirectoryIni & "LastCOM.txt", System.Text.Encoding.ASCII).Trim.Split(";"c)
        ' A file without ";" has no campi(1) and throws, and so does a missing file. Nothing in
        ' this handler catches either.
        S_portname = campi(0).Trim
        S_baudrate = campi(1).Trim
        LabelPorta.Text = StringaTesto(1179) & " " & S_portname & "   " & StringaTesto(1180) & " " & S_baudrate

        MostraStato()
        ' Ticks start now, but GestioneComandi returns at once until Connetti has opened the port.
        Timer1.Enabled = True
    End Sub

    Private Sub MostraStato()
        Select Case statoConnessione
            Case CONNESSO
                LabelStato.Text = StringaTesto(1169)
                LabelStato.ForeColor = Color.Green
                ButtonConnetti.Text = StringaTesto(1171)
            Case IN_CONNESSIONE
                LabelStato.Text = StringaTesto(1168)
                LabelStato.ForeColor = Color.DarkOrange
            Case Else
                LabelStato.Text = StringaTesto(1167)
                LabelStato.ForeColor = Color.Red
                ButtonConnetti.Text = StringaTesto(1170)
        End Select
    End Sub

    Private Sub ButtonConnetti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConnetti.Click
        If statoConnessione = CONNESSO Then
            Disconnetti()
        Else
            Connetti()
        End If
    End Sub

    Private Sub ButtonSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetup.Click
        FormSetup.Show()
    End Sub

    Friend Sub Connetti()
        statoConnessione = IN_CONNESSIONE
        MostraStato()
        ' Repaints now so the orange connecting state shows before Open holds up the UI thread.
        Me.Refresh()
        Try
            SerialPort1.PortName = S_portname
            SerialPort1.BaudRate = CInt(S_baudrate)
            ' SerialTimeOut is in tenths of a second.
            SerialPort1.ReadTimeout = SerialTimeOut * 100
            SerialPort1.Open()
            fg_connesso = True
            statoConnessione = CONNESSO
        Catch ex As Exception
            ' A baud text that is not a number fails in CInt and lands here just like a failed
            ' Open, so the state goes back to not connected.
            statoConnessione = NON_CONNESSO
            MessageBox.Show(StringaTesto(1438), "HD4817CAL", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        MostraStato()
    End Sub

    Friend Sub Disconnetti()
        SerialPort1.Close()
        fg_connesso = False
        statoConnessione = NON_CONNESSO
        MostraStato()
    End Sub

    ''' <summary>
    ''' Sends one command line and returns the answer line without its CR.
    ''' </summary>
    Private Function Invia(ByVal comando As String) As String
        DatoSpedito = comando
        LabelSpedito.Text = "TX: " & DatoSpedito
        SerialPort1.Write(comando & vbCr)
        ' ReadLine waits for a whole line or until ReadTimeout. A timeout raises TimeoutException,
        ' which GestioneComandi catches.
        DatoRicevuto = SerialPort1.ReadLine().Trim
        LabelRicevuto.Text = "RX: " & DatoRicevuto
        Return DatoRicevuto
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        GestioneComandi()
    End Sub

    ''' <summary>
    ''' One step of the link while connected: the settings FormSetup built are queued first, then
    ''' a requested settings read (G0) runs, otherwise the first queued line is sent and removed.
    ''' </summary>
    Friend Sub GestioneComandi()
        ' fg_serial_busy stops a tick from starting a second exchange while one is still in
        ' progress, for instance while the timeout message box is open.
        If statoConnessione <> CONNESSO OrElse fg_serial_busy Then Return
        fg_serial_busy = True
        Try
            If fg_inviaConfigurazione Then
                ' The list ends with a CR, so the last piece is empty and skipped. Lines are only
                ' queued here, and they go out one per tick from the next tick on.
                For Each linea As String In listaComandiSetup.Split(CChar(vbCr))
                    If linea <> "" Then ListBox_SerCmd.Items.Add(linea)
                Next
                fg_inviaConfigurazione = False

            ElseIf fg_leggiSetup Then
                ' model;SN;FW version;FW date;factory cal date;user cal date;C|F;display;address;baud;parity;wait
                campiR = Invia("G0").Split(";"c)
                InfoStrumento.InstrModel = campiR(0)
                InfoStrumento.InstrSN = campiR(1)
                InfoStrumento.InstrFirmVer = campiR(2)
                InfoStrumento.InstrFirmDate = campiR(3)
                InfoStrumento.InstrDataCalFactory = campiR(4)
                InfoStrumento.InstrDataCalUser = campiR(5)
                umT = campiR(6)
                viewMode_display = CInt(campiR(7))
                InfoModbus.Modbus_Addr = CInt(campiR(8))
                InfoModbus.Modbus_Baud = CInt(campiR(9))
                InfoModbus.Modbus_Parity = CInt(campiR(10))
                InfoModbus.Modbus_Wait = CInt(campiR(11))
                ' FormSetup's Timer1 waits for this flag to clear before loading these values into
                ' its controls.
                fg_leggiSetup = False

            ElseIf ListBox_SerCmd.Items.Count > 0 Then
                ' A reply other than OK marks nothing, yet the line is still removed below, so it
                ' is not retried.
                If Invia(ListBox_SerCmd.Items(0).ToString) = "OK" Then
                    ' A calibration point the transmitter took is marked as done.
                    Select Case Microsoft.VisualBasic.Left(DatoSpedito, 2)
                        Case "O1" : statoCalibrazione.cal100ohm = True
                        Case "O2" : statoCalibrazione.cal138_51ohm = True
                        Case "O3" : statoCalibrazione.calRH_75 = True
                        Case "O4" : statoCalibrazione.calRH_33 = True
                        Case "O5" : statoCalibrazione.calNTC_m30 = True
                        Case "O6" : statoCalibrazione.calNTC_0 = True
                        Case "O7" : statoCalibrazione.calNTC_80 = True
                    End Select
                End If
                ' A timeout jumps past this removal, so the line stays first in the queue and is
                ' sent again after reconnecting.
                ListBox_SerCmd.Items.RemoveAt(0)
            End If

        Catch ex As TimeoutException
            Disconnetti()
            MessageBox.Show(StringaTesto(1439), "HD4817CAL", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            fg_serial_busy = False
        End Try
    End Sub

    Private Sub FormModbus_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The timer stops first so no tick can start an exchange on a port that is being closed.
        Timer1.Enabled = False
        If statoConnessione = CONNESSO Then Disconnetti()
    End Sub

End Class
