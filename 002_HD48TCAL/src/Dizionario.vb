Module Dizionario
    ''' <summary>
    ''' Shared label table with indices 0 to 5000, that is 5001 slots. An index is a fixed key, so
    ''' every branch must put the same meaning at the same index. The numbering is sparse, and a
    ''' slot no branch assigns reads as Nothing.
    ''' </summary>
    Public StringaTesto(5000) As String

    ''' <summary>
    ''' Normalizes the shared Language value in place, then writes the labels for it into
    ''' StringaTesto. Nothing is cleared first. A later call with another language overwrites only
    ''' the indices its branch assigns. Every other slot keeps the earlier language's text, or
    ''' Nothing if no branch ever set it.
    ''' </summary>
    Public Sub CaricaLabel()
        ' The checks run in this order and stop at the first match, so a value holding more than
        ' one code, such as both "ITA" and "ENG", becomes "ITA". String.Contains compares
        ' case-sensitively, so "ita" matches nothing. Language must not be Nothing here, because
        ' calling Contains on it throws.
        If Language.Contains("ITA") Then
            Language = "ITA"
        ElseIf Language.Contains("ENG") Then
            Language = "ENG"
        ElseIf Language.Contains("SPA") Then
            Language = "SPA"
        ElseIf Language.Contains("FRA") Then
            Language = "FRA"
        ElseIf Language.Contains("BRA") Then
            Language = "BRA"
        End If

        ' Only the five exact uppercase codes select a branch. Any other value, including one the
        ' checks above left unchanged, matches no Case and the array keeps what it held. On a
        ' first call every slot is Nothing; after an earlier call the slots hold the previous
        ' language's texts.
        Select Case Language
            Case "ITA"
                StringaTesto(0) = "Esegui"
                StringaTesto(1) = "Codice strumento"
                StringaTesto(2) = "Numero di serie"
                StringaTesto(3) = "Versione e data del firmware"
                StringaTesto(4) = "Data di calibrazione di fabbrica"
                StringaTesto(5) = "Data di calibrazione utente"
                StringaTesto(6) = "Calibrazioni"
                StringaTesto(7) = "Grafici"
                StringaTesto(8) = "Dati"
                StringaTesto(9) = "Dati e grafici"
                StringaTesto(11) = "Visualizza"
                StringaTesto(12) = "Barra degli strumenti"
                StringaTesto(13) = "Barra di stato"
                StringaTesto(14) = "Strumenti"
                StringaTesto(15) = "Help"
                StringaTesto(16) = "Manuale HD4817CAL"
                StringaTesto(17) = "Licenza HD4817CAL"
                StringaTesto(18) = "Temperatura"
                StringaTesto(19) = "Umidità relativa (%)"
                StringaTesto(20) = "Punto di rugiada"
                StringaTesto(21) = "Modello: "
                StringaTesto(22) = "Modalità di visualizzazione"
                StringaTesto(23) = "Temperatura"
                StringaTesto(24) = "Umidità relativa"
                StringaTesto(25) = "Temperatura e umidità relativa"
                StringaTesto(26) = "Punto di rugiada"
                StringaTesto(27) = "Temperatura e punto di rugiada"
                StringaTesto(28) = "Uno o più parametri inseriti non sono corretti!"
                StringaTesto(29) = "Per una corretta taratura delle sonde è fondamentale la conoscenza ed il rispetto dei fenomeni fisici che sono alla base della misura: per questo motivo si raccomanda di eseguire la taratura solo se in possesso di adeguate conoscenze tecniche."
                StringaTesto(30) = "Vuoi proseguire?"
                StringaTesto(31) = "SELEZIONARE IL MODELLO"


                StringaTesto(916) = "Uscita"


                StringaTesto(1113) = "Errore durante l'auto aggiornamento del programma"
                ' 1114 ends in a space and 1115 starts with ". ". They read as the start and end
                ' of one question with a name placed between them, for example "New version of " +
                ' name + ". Want to upgrade?". Every translation keeps that spacing.
                StringaTesto(1114) = "E' disponibile una nuova versione di "
                StringaTesto(1115) = ". Vuoi eseguire l'aggiornamento?"

                StringaTesto(1131) = "Fw: "

                StringaTesto(1145) = "Abort"
                StringaTesto(1154) = "Inviare"
                StringaTesto(1157) = "Uscire"
                StringaTesto(1163) = "SN: "

                StringaTesto(1167) = "Disconnesso"
                StringaTesto(1168) = "Connessione..."
                StringaTesto(1169) = "Connesso"
                StringaTesto(1170) = "Connettere"
                StringaTesto(1171) = "Disconnettere"

                StringaTesto(1173) = "Connessione seriale"
                StringaTesto(1175) = "Connessione Seriale"
                StringaTesto(1176) = "Applica"
                StringaTesto(1177) = "Esci"
                StringaTesto(1178) = "Proprietà di connessione"
                StringaTesto(1179) = "Porta:"
                StringaTesto(1180) = "Bit per secondo:"
                StringaTesto(1181) = "Bit di dati:"
                StringaTesto(1182) = "Parità:"
                StringaTesto(1183) = "Bit di stop:"
                StringaTesto(1184) = "Controllo di flusso:"

                StringaTesto(1198) = "Aggiornamento Software..."
                StringaTesto(1199) = "Vuoi Annullare il download?"
                StringaTesto(1200) = "An error occurred while downloading file. Possibe causes:"
                StringaTesto(1201) = "1) File doesn't exist"
                StringaTesto(1202) = "2) Remote server error"
                StringaTesto(1203) = "Error"
                StringaTesto(1204) = "Please insert valid URL for download"
                StringaTesto(1205) = "Warning"
                StringaTesto(1206) = "Successfully downloaded"
                StringaTesto(1207) = "File size: "
                StringaTesto(1208) = "Download speed: "
                StringaTesto(1209) = "Downloaded "
                StringaTesto(1210) = "Speed: calculating..."
                StringaTesto(1211) = "Speed: "
                StringaTesto(1212) = "Cancelled"
                StringaTesto(1213) = "Download aborted"
                StringaTesto(1214) = "Aborted"

                StringaTesto(1272) = "Non ci sono porte seriali"

                StringaTesto(1438) = "Impossibile aprire la porta seriale selezionata"
                StringaTesto(1439) = "Errore di time-out sul collegamento allo strumento. Verificare le proprietà della porta seriale, scollegare lo strumento e alimentarlo nuovamente."

                StringaTesto(1471) = "Unità di misura"
                StringaTesto(1473) = "Temperatura"

                StringaTesto(1489) = "Generale"
                StringaTesto(1493) = "MODBUS-RTU"

                ' Each option names 8 data bits, a parity letter (N none, E even, O odd) and 1 or
                ' 2 stop bits, in the order N1, N2, E1, E2, O1, O2 in every language. Counting the
                ' start bit, a character takes 10 bits under 8N1, 11 under 8N2, 8E1 or 8O1, and 12
                ' under 8E2 or 8O2.
                StringaTesto(1525) = "8N1 [No parità, 1 stop bit]"
                StringaTesto(1526) = "8N2 [No parità, 2 stop bit]"
                StringaTesto(1527) = "8E1 [Parità pari, 1 stop bit]"
                StringaTesto(1528) = "8E2 [Parità pari, 2 stop bit]"
                StringaTesto(1529) = "8O1 [Parità dispari, 1 stop bit]"
                StringaTesto(1530) = "8O2 [Parità dispari, 2 stop bit]"
                StringaTesto(1535) = "Indirizzo MODBUS"
                StringaTesto(1536) = "Baudrate MODBUS"
                StringaTesto(1537) = "Interfaccia MODBUS"
                StringaTesto(1538) = "Bit di parità e di stop MODBUS"
                ' 1540 and 1541 read as the two choices for the wait named by 1539.
                StringaTesto(1539) = "Tempo di attesa dopo trasmissione MODBUS"
                StringaTesto(1540) = "Ricezione immediata"
                ' MODBUS RTU ends a frame with a silence of at least 3.5 character times. At 9600
                ' baud with 11-bit characters (start, 8 data, parity or second stop, stop), that
                ' is 38.5 bit times, about 4.0 ms.
                StringaTesto(1541) = "Attesa 3,5 caratteri"

                StringaTesto(1543) = "Leggere"
                StringaTesto(1544) = "Aprire"
                StringaTesto(1545) = "Salvare"
                StringaTesto(1548) = "Impostazioni strumento"
                StringaTesto(1559) = "Alcuni parametri sono stati modificati. Vuoi salvare la configurazione?"
                StringaTesto(1560) = "Caricare i valori di setup da un file"
                StringaTesto(1561) = "Salvare i valori visualizzati di setup in un file"
                StringaTesto(1562) = "Leggere i valori di setup"
                StringaTesto(1563) = "Inviare i valori di setup"
                StringaTesto(1564) = "Uscire dal setup "

                StringaTesto(1565) = "Calibrazione U.R."
                StringaTesto(1566) = "Calibrazione temperatura"
                StringaTesto(1567) = "Calibrazione NTC"
                StringaTesto(1568) = "Calibrazione Pt100"

                ' Every branch that sets 1569 to 1575 uses the same numbers: −30, 0 and 80 °C for
                ' the NTC, the two Pt100 resistances, and 75 % and 33 % RH at 20 °C. A changed
                ' point has to be changed in each branch.
                StringaTesto(1569) = "Cal. NTC = -30 °C"
                StringaTesto(1570) = "Cal. NTC = 0 °C"
                StringaTesto(1571) = "Cal. NTC = 80 °C"
                ' These are the reference resistances of a Pt100 on the standard curve. At 0 °C it
                ' is 100 Ω. At 100 °C it is 100 × (1 + 0.0039083 × 100 − 0.0000005775 × 100²) =
                ' 138.5055 Ω, shown rounded to 138.51.
                StringaTesto(1572) = "Cal. Pt100 = 100 Ohm (0°C)"
                StringaTesto(1573) = "Cal. Pt100 = 138.51 Ohm (100°C)"
                StringaTesto(1574) = "Cal. UR 75% @ t=20°C"
                StringaTesto(1575) = "Cal. UR 33% @ t=20°C"
                StringaTesto(1576) = "Calibrazione umidità relativa"

                ' The model prefixes are the same in every language; only the word after them is
                ' translated.
                StringaTesto(1577) = "HD48... ANALOGICO"
                StringaTesto(1578) = "HD48S... MODBUS"

            Case "ENG"
                StringaTesto(0) = "Execute"
                StringaTesto(1) = "Instrument code"
                StringaTesto(2) = "Serial number"
                StringaTesto(3) = "Firmware version and date"
                StringaTesto(4) = "Factory calibration date"
                StringaTesto(5) = "User calibration date"
                StringaTesto(6) = "Calibrations"
                StringaTesto(7) = "Graphs"
                StringaTesto(8) = "Data"
                StringaTesto(9) = "Data and graphs"
                StringaTesto(11) = "View"
                StringaTesto(12) = "Toolbar"
                StringaTesto(13) = "Status bar"
                StringaTesto(14) = "Tools"
                StringaTesto(15) = "Help"
                StringaTesto(16) = "HD4817CAL manual"
                StringaTesto(17) = "HD4817CAL license"
                StringaTesto(18) = "Temperature"
                StringaTesto(19) = "Relative humidity (%)"
                StringaTesto(20) = "Dew point"
                StringaTesto(21) = "Model: "
                StringaTesto(22) = "Display mode"
                StringaTesto(23) = "Temperature"
                StringaTesto(24) = "Relative humidity"
                StringaTesto(25) = "Temperature and relative humidity"
                StringaTesto(26) = "Dew point"
                StringaTesto(27) = "Temperature and dew point"

                StringaTesto(28) = "Some parameters are not correct!"
                ' The text is joined with & across a line continuation and nothing is added at the
                ' join. The space ending the first piece is therefore the only separator between
                ' the two halves, and the Spanish text at 437 depends on it in the same way.
                StringaTesto(29) = "For a correct probe calibration it is fundamental the knowledge and the respect of the physical phenomena on " & _
                                   "which the measurement is based: for that reason it is recommended to perform the calibrations only if you have adequate technical know-how."
                StringaTesto(30) = "Would you like to continue?"
                StringaTesto(31) = "SELECT MODEL"

                StringaTesto(916) = "Exit"

                StringaTesto(1113) = "Error of auto update program"
                StringaTesto(1114) = "New version of "
                StringaTesto(1115) = ". Want to upgrade?"

                StringaTesto(1131) = "Fw:"

                StringaTesto(1145) = "Abort"
                StringaTesto(1154) = "Send"
                StringaTesto(1157) = "Exit"
                StringaTesto(1163) = "Sn: "

                StringaTesto(1167) = "Disconnected"
                StringaTesto(1168) = "Connection..."
                StringaTesto(1169) = "Connected"
                StringaTesto(1170) = "Connect"
                StringaTesto(1171) = "Disconnect"

                StringaTesto(1173) = "Serial Connection"
                StringaTesto(1175) = "Serial Connection"
                StringaTesto(1176) = "Apply"
                StringaTesto(1177) = "Exit"
                StringaTesto(1178) = "Connection Properties"
                StringaTesto(1179) = "Port:"
                StringaTesto(1180) = "Bit per second:"
                StringaTesto(1181) = "Data Bit:"
                StringaTesto(1182) = "Parity:"
                StringaTesto(1183) = "Stop Bit:"
                StringaTesto(1184) = "Flow Control:"


                StringaTesto(1198) = "Software update..."
                StringaTesto(1199) = "Cancel the download?"
                StringaTesto(1200) = "An error occurred while downloading the file. Possibe causes:"
                StringaTesto(1201) = "1) File doesn't exist"
                StringaTesto(1202) = "2) Remote server error"
                StringaTesto(1203) = "Error"
                StringaTesto(1204) = "Please insert valid URL for download"
                StringaTesto(1205) = "Warning"
                StringaTesto(1206) = "Successfully downloaded"
                StringaTesto(1207) = "File size: "
                StringaTesto(1208) = "Download speed: "
                StringaTesto(1209) = "Downloaded "
                StringaTesto(1210) = "Speed: calculating..."
                StringaTesto(1211) = "Speed: "
                StringaTesto(1212) = "Cancelled"
                StringaTesto(1213) = "Download aborted"
                StringaTesto(1214) = "Aborted"

                StringaTesto(1272) = "No serial ports"
                StringaTesto(1438) = "Can't open the selected serial port"
                StringaTesto(1439) = "Time-out error while connecting the instrument. Check the serial port properties, disconnect the instrument and apply the power supply again."

                StringaTesto(1471) = "Measuring Units"
                StringaTesto(1473) = "Temperature measuring unit"

                StringaTesto(1489) = "General settings"
                StringaTesto(1493) = "MODBUS-RTU"

                StringaTesto(1525) = "8N1 [No parity, 1 stop bit]"
                StringaTesto(1526) = "8N2 [No parity, 2 stop bits]"
                StringaTesto(1527) = "8E1 [Even parity, 1 stop bit]"
                StringaTesto(1528) = "8E2 [Even parity, 2 stop bits]"
                StringaTesto(1529) = "8O1 [Odd parity, 1 stop bit]"
                StringaTesto(1530) = "8O2 [Odd parity, 2 stop bits]"
                StringaTesto(1535) = "MODBUS address"
                StringaTesto(1536) = "MODBUS baud rate"
                StringaTesto(1537) = "MODBUS interface"
                StringaTesto(1538) = "MODBUS parity an stop bits"
                StringaTesto(1539) = "Waiting time after MODBUS transmission"
                StringaTesto(1540) = "Immediate reception"
                StringaTesto(1541) = "Wait 3.5 characters"

                StringaTesto(1543) = "Read"
                StringaTesto(1544) = "Open"
                StringaTesto(1545) = "Save"
                StringaTesto(1548) = "Instrument settings"
                StringaTesto(1559) = "Some parameters have been changed. Would you like to save the configuration?"
                StringaTesto(1560) = "Load the setup values from a file"
                StringaTesto(1561) = "Save the displayed setup values to a file"
                StringaTesto(1562) = "Read the setup values"
                StringaTesto(1563) = "Send the setup values"
                StringaTesto(1564) = "Exit from setup"

                StringaTesto(1565) = "RH calibration"
                StringaTesto(1566) = "Temperature calibration"
                StringaTesto(1567) = "NTC calibration"
                StringaTesto(1568) = "Pt100 Calibration"

                StringaTesto(1569) = "Cal. NTC = -30 °C"
                StringaTesto(1570) = "Cal. NTC = 0 °C"
                StringaTesto(1571) = "Cal. NTC = 80 °C"
                StringaTesto(1572) = "Cal. Pt100 = 100 Ohm  (0°C)"
                StringaTesto(1573) = "Cal. Pt100 = 138.51 Ohm (100°C)"
                StringaTesto(1574) = "Cal. 75% RH @ t=20°C"
                StringaTesto(1575) = "Cal. 33% RH @ t=20°C"
                StringaTesto(1576) = "Relative humidity Calibration"

                StringaTesto(1577) = "HD48... ANALOG"
                StringaTesto(1578) = "HD48S... MODBUS"

            Case "BRA"
                StringaTesto(0) = "Esegui"
                StringaTesto(1) = "Instrument code"
                StringaTesto(2) = "Serial number"
                StringaTesto(3) = "Firmware version and date"
                StringaTesto(4) = "Factory calibration date"
                StringaTesto(5) = "User calibration date"
                StringaTesto(6) = "Calibrations"
                StringaTesto(7) = "Graphs"
                StringaTesto(8) = "Data"
                StringaTesto(9) = "Data and graphs"
                StringaTesto(11) = "View"
                StringaTesto(12) = "Toolbar"
                StringaTesto(13) = "Status bar"
                StringaTesto(14) = "Tools"
                StringaTesto(15) = "Help"
                StringaTesto(16) = "HD4817CAL manual"
                StringaTesto(17) = "HD4817CAL license"
                StringaTesto(18) = "Temperature"
                StringaTesto(19) = "Relative humidity (%)"
                StringaTesto(20) = "Dew point"
                StringaTesto(21) = "Model: "
                StringaTesto(22) = "Display mode"
                StringaTesto(23) = "Temperature"
                StringaTesto(24) = "Relative humidity"
                StringaTesto(25) = "Temperature and relative humidity"
                StringaTesto(26) = "Dew point"
                StringaTesto(27) = "Temperature and dew point"

                StringaTesto(28) = "Some parameters are not correct!"
                StringaTesto(29) = "Per una corretta taratura delle sonde è fondamentale la conoscenza ed il rispetto dei fenomeni fisici che sono alla base della misura: per questo motivo si raccomanda di eseguire la taratura solo se in possesso di adeguate conoscenze tecniche."
                StringaTesto(30) = "Vuoi proseguire?"
                StringaTesto(31) = "SELECT MODEL"

                StringaTesto(916) = "Exit"

                StringaTesto(1131) = "Fw:"

                StringaTesto(1145) = "Abort"
                StringaTesto(1154) = "Send"
                StringaTesto(1157) = "Exit"
                StringaTesto(1163) = "Sn: "

                StringaTesto(1167) = "Disconnected"
                StringaTesto(1168) = "Connection..."
                StringaTesto(1169) = "Connected"
                StringaTesto(1170) = "Connect"
                StringaTesto(1171) = "Disconnect"

                StringaTesto(1173) = "Serial Connection"
                StringaTesto(1175) = "Serial Connection"
                StringaTesto(1176) = "Apply"
                StringaTesto(1177) = "Exit"
                StringaTesto(1178) = "Connection Properties"
                StringaTesto(1179) = "Port:"
                StringaTesto(1180) = "Bit per second:"
                StringaTesto(1181) = "Data Bit:"
                StringaTesto(1182) = "Parity:"
                StringaTesto(1183) = "Stop Bit:"
                StringaTesto(1184) = "Flow Control:"

                StringaTesto(1272) = "No serial ports"
                StringaTesto(1438) = "Can't open the selected serial port"
                StringaTesto(1439) = "Time-out error while connecting the instrument. Check the serial port properties, disconnect the instrument and apply the power supply again."

                StringaTesto(1471) = "Measuring Units"
                StringaTesto(1473) = "Temperature measuring unit"

                StringaTesto(1489) = "General settings"
                StringaTesto(1493) = "MODBUS-RTU"

                StringaTesto(1525) = "8N1 [No parity, 1 stop bit]"
                StringaTesto(1526) = "8N2 [No parity, 2 stop bits]"
                StringaTesto(1527) = "8E1 [Even parity, 1 stop bit]"
                StringaTesto(1528) = "8E2 [Even parity, 2 stop bits]"
                StringaTesto(1529) = "8O1 [Odd parity, 1 stop bit]"
                StringaTesto(1530) = "8O2 [Odd parity, 2 stop bits]"
                StringaTesto(1535) = "MODBUS address"
                StringaTesto(1536) = "MODBUS baud rate"
                StringaTesto(1537) = "MODBUS interface"
                StringaTesto(1538) = "MODBUS parity an stop bits"
                StringaTesto(1539) = "Waiting time after MODBUS transmission"
                StringaTesto(1540) = "Immediate reception"
                StringaTesto(1541) = "Wait 3.5 characters"

                StringaTesto(1543) = "Read"
                StringaTesto(1544) = "Open"
                StringaTesto(1545) = "Save"
                StringaTesto(1548) = "Instrument settings"
                StringaTesto(1559) = "Some parameters have been changed. Would you like to save the configuration?"
                StringaTesto(1560) = "Load the setup values from a file"
                StringaTesto(1561) = "Save the displayed setup values to a file"
                StringaTesto(1562) = "Read the setup values"
                StringaTesto(1563) = "Send the setup values"
                StringaTesto(1564) = "Exit from setup"

                StringaTesto(1565) = "RH calibration"
                StringaTesto(1566) = "Temperature calibration"
                StringaTesto(1567) = "NTC calibration"
                StringaTesto(1568) = "Pt100 Calibration"

                StringaTesto(1569) = "Cal. NTC = -30 °C"
                StringaTesto(1570) = "Cal. NTC = 0 °C"
                StringaTesto(1571) = "Cal. NTC = 80 °C"
                StringaTesto(1572) = "Cal. Pt100 = 100 Ohm  (0°C)"
                StringaTesto(1573) = "Cal. Pt100 = 138.51 Ohm (100°C)"
                StringaTesto(1574) = "Cal. 75% RH @ t=20°C"
                StringaTesto(1575) = "Cal. 33% RH @ t=20°C"
                StringaTesto(1576) = "Relative humidity Calibration"


            Case "SPA"
                StringaTesto(0) = "Ejecutar"
                StringaTesto(1) = "Código Instrumento"
                StringaTesto(2) = "Número de serie"
                StringaTesto(3) = "Versión y fecha del firmware"
                StringaTesto(4) = "Fecha de calibración de fábrica"
                StringaTesto(5) = "Fecha de calibración usuario"
                StringaTesto(6) = "Calibraciones"
                StringaTesto(7) = "Gráficos"
                StringaTesto(8) = "Datos"
                StringaTesto(9) = "Datos y gráficos"
                StringaTesto(11) = "Visualizar"
                StringaTesto(12) = "Barra de instrumentos"
                StringaTesto(13) = "Barra de estado"
                StringaTesto(14) = "Instrumentos"
                StringaTesto(15) = "Help"
                StringaTesto(16) = "Manual HD4817CAL"
                StringaTesto(17) = "Licencia HD4817CAL"
                StringaTesto(18) = "Temperatura"
                StringaTesto(19) = "Humedad relativa (%)"
                StringaTesto(20) = "Punto de rocío"
                StringaTesto(21) = "Modelo: "
                StringaTesto(22) = "Modo de visualización"
                StringaTesto(23) = "Temperatura"
                StringaTesto(24) = "Humedad relativa"
                StringaTesto(25) = "Temperatura y humedad relativa"
                StringaTesto(26) = "Punto de rocío"
                StringaTesto(27) = "Temperatura y punto de rocío"
                StringaTesto(28) = "Uno o más parámetros introducidos no son correctos!"
                StringaTesto(29) = "Para calibrar correctamente las sondas, es esencial conocer y respectar los fenómenos físicos que son fundamentales para medir. Por " & _
                                  "esta razón, se recomienda calibrar sólo si tienen adecuados conocimientos técnicos."
                StringaTesto(30) = "¿Desea continuar?"
                StringaTesto(31) = "SELECCIONE EL MODELO"

                StringaTesto(916) = "Salida"

                StringaTesto(1113) = "Error de actualización automática del programa"
                StringaTesto(1114) = "Es una nueva versión de "
                StringaTesto(1115) = ". ¿Quieres actualizar?"

                StringaTesto(1131) = "Fw:"

                StringaTesto(1145) = "Anular"
                StringaTesto(1154) = "Enviar"
                StringaTesto(1157) = "Salida"
                StringaTesto(1163) = "Sn: "

                StringaTesto(1167) = "Desconectado"
                StringaTesto(1168) = "Conexión..."
                StringaTesto(1169) = "Conectado"
                StringaTesto(1170) = "Conectar"
                StringaTesto(1171) = "Desconectar"

                StringaTesto(1173) = "Conexión serial"
                StringaTesto(1175) = "Conexión Serial"
                StringaTesto(1176) = "Aplicar"
                StringaTesto(1177) = "Salir"
                StringaTesto(1178) = "Propiedades de conexión"
                StringaTesto(1179) = "Puerto:"
                StringaTesto(1180) = "Bit por segundo:"
                StringaTesto(1181) = "Bit de datos:"
                StringaTesto(1182) = "Igualdad:"
                StringaTesto(1183) = "Bit de stop:"
                StringaTesto(1184) = "Control de flujo:"

                StringaTesto(1198) = "Actualización Software..."
                StringaTesto(1199) = "Desea cancelar la descarga?"
                StringaTesto(1200) = "Se produjo un error al descargar el archivo. Posibles causas:"
                StringaTesto(1201) = "1) El archivo no existe"
                StringaTesto(1202) = "2)Error en el servidor remoto"
                StringaTesto(1203) = "Error"
                StringaTesto(1204) = "Por favor, introduzca la URL válida para su descarga"
                StringaTesto(1205) = "Advertencia"
                StringaTesto(1206) = "Descargado con éxito"
                StringaTesto(1207) = "Tamaño de archivo: "
                StringaTesto(1208) = "Velocidad de descarga: "
                StringaTesto(1209) = "Descargado "
                StringaTesto(1210) = "velocidad: cálculo..."
                StringaTesto(1211) = "Velocidad: "
                StringaTesto(1212) = "Cancelado"
                StringaTesto(1213) = "Descarga abortada"
                StringaTesto(1214) = "Abortada"

                StringaTesto(1272) = "No hay puertos seriales"

                StringaTesto(1438) = "No se puede abrir el puerto serial seleccionado"
                StringaTesto(1439) = "Error tiempo de espera en la conexión con el instrumento. Comprobar las propiedades del puerto serial, desconectar el instrumento y alimentarlo de nuevo."

                StringaTesto(1471) = "Unidad de medida"
                StringaTesto(1473) = "Unidad de medida de la temperatura"

                StringaTesto(1489) = "Configuraciones generales"
                StringaTesto(1493) = "MODBUS-RTU"

                StringaTesto(1525) = "8N1 [No paridad, 1 stop bit]"
                StringaTesto(1526) = "8N2 [No paridad, 2 stop bit]"
                StringaTesto(1527) = "8E1 [Paridad par, 1 stop bit]"
                StringaTesto(1528) = "8E2 [Paridad par, 2 stop bit]"
                StringaTesto(1529) = "8O1 [Paridad dispar, 1 stop bit]"
                StringaTesto(1530) = "8O2 [Paridad dispar, 2 stop bit]"
                StringaTesto(1535) = "Dirección MODBUS"
                StringaTesto(1536) = "Baudrate MODBUS"
                StringaTesto(1537) = "Interfaz MODBUS"
                StringaTesto(1538) = "Bit de paridad y stop MODBUS"
                StringaTesto(1539) = "Tiempo de espera después de la transmisión MODBUS"
                StringaTesto(1540) = "Recepción inmediata"
                StringaTesto(1541) = "Espera 3,5 caracteres"

                StringaTesto(1543) = "Leer"
                StringaTesto(1544) = "Abrir"
                StringaTesto(1545) = "Guardar"
                StringaTesto(1548) = "Configuraciones instrumento"
                StringaTesto(1559) = "Algunos parámetros se han modificado. ¿Quieres guardar la configuración?"
                StringaTesto(1560) = "Cargar los valores de configuración de un archivo"
                StringaTesto(1561) = "Guardar los valores de configuración en un archivo"
                StringaTesto(1562) = "Leer los valores de configuración"
                StringaTesto(1563) = "Enviar los valores de configuración"
                StringaTesto(1564) = "Salir de la configuración"

                StringaTesto(1565) = "Calibración H.R."
                StringaTesto(1566) = "Calibración temperatura"
                StringaTesto(1567) = "Calibración NTC"
                StringaTesto(1568) = "Calibración Pt100"

                StringaTesto(1569) = "Cal. NTC = -30 °C"
                StringaTesto(1570) = "Cal. NTC = 0 °C"
                StringaTesto(1571) = "Cal. NTC = 80 °C"
                StringaTesto(1572) = "Cal. Pt100 = 100 Ohm (0°C)"
                StringaTesto(1573) = "Cal. Pt100 = 138.51 Ohm (100°C)"
                StringaTesto(1574) = "Cal. UR 75% @ t=20°C"
                StringaTesto(1575) = "Cal. UR 33% @ t=20°C"
                StringaTesto(1576) = "Calibración humedad relativa"

                StringaTesto(1577) = "HD48... ANALÓGICO"
                StringaTesto(1578) = "HD48S... MODBUS"

            Case "FRA"
                StringaTesto(0) = "Exécuter"
                StringaTesto(1) = "Code instrument"
                StringaTesto(2) = "Numéro de série"
                StringaTesto(3) = "Version et date du firmware"
                StringaTesto(4) = "Date de calibrage d'usine"
                StringaTesto(5) = "Date de calibrage utilisateur"
                StringaTesto(6) = "Calibrages"
                StringaTesto(7) = "Graphiques"
                StringaTesto(8) = "Données"
                StringaTesto(9) = "Données et graphiques"
                StringaTesto(11) = "Afficher"
                StringaTesto(12) = "Barre d'outils"
                StringaTesto(13) = "Barre d'état"
                StringaTesto(14) = "Instruments"
                StringaTesto(15) = "Help"
                StringaTesto(16) = "Manuel HD4817CAL"
                StringaTesto(17) = "Licence HD4817CAL"
                StringaTesto(18) = "Température"
                StringaTesto(19) = "Humidité relative (%)"
                StringaTesto(20) = "Point de rosée"
                StringaTesto(21) = "Modelè: "
                StringaTesto(22) = "Mode d'affichage"
                StringaTesto(23) = "Température"
                StringaTesto(24) = "Humidité relative"
                StringaTesto(25) = "Température et humidité relative"
                StringaTesto(26) = "Point de rosée"
                StringaTesto(27) = "Température et point de rosée"
                StringaTesto(28) = "Un ou plusieurs paramètres insérés ne sont pas correctes!"
                StringaTesto(29) = "Pour un étalonnage correct des sondes, il est fondamental de connaître et de respecter les phénomènes physiques qui sont à la base de la mesure: pour cette raison, il est recommandé d'effectuer le calibrage uniquement si l'on est en possession des connaissances techniques adéquates."
                StringaTesto(30) = "Voulez-vous continuer?"
                StringaTesto(31) = "CHOISIR LE MODÈLE"

                StringaTesto(916) = "Sortie"

                StringaTesto(1113) = "Erreur de mise à jour automatique du programme"
                StringaTesto(1114) = "C'est une nouvelle version de "
                StringaTesto(1115) = ". Téléchargement d'une nouvelle version?"

                StringaTesto(1131) = "Fw:"

                StringaTesto(1145) = "Avort"
                StringaTesto(1154) = "Envoyez"
                StringaTesto(1157) = "Sortir"
                StringaTesto(1163) = "Sn: "

                StringaTesto(1167) = "Déconnecté"
                StringaTesto(1168) = "Connecter..."
                StringaTesto(1169) = "Connecté"
                StringaTesto(1170) = "Connecter"
                StringaTesto(1171) = "Déconnecter"

                StringaTesto(1173) = "Connexion serie"
                StringaTesto(1175) = "Connexion Serie"
                StringaTesto(1176) = "Appliquer"
                StringaTesto(1177) = "Sortir"
                StringaTesto(1178) = "Propriétés de connexion"
                StringaTesto(1179) = "Porte:"
                StringaTesto(1180) = "Bits par seconde:"
                StringaTesto(1181) = "Bit de données:"
                StringaTesto(1182) = "Parité:"
                StringaTesto(1183) = "Bits d'arrêt:"
                StringaTesto(1184) = "Contrôle de flux:"

                StringaTesto(1198) = "mise à jour logicielle..."
                StringaTesto(1199) = "Annuler le téléchargement?"
                StringaTesto(1200) = "Une erreur s'est produite lors du téléchargement de fichiers. Causes possible:"
                StringaTesto(1201) = "1) Fichier ne existe pas"
                StringaTesto(1202) = "2) Erreur de serveur à distance"
                StringaTesto(1203) = "Erreur"
                StringaTesto(1204) = "Insérez URL valide pour téléchargement,s'il vous plaît"
                StringaTesto(1205) = "Attention"
                StringaTesto(1206) = "Téléchargé avec succès"
                StringaTesto(1207) = "Taille de fichier: "
                StringaTesto(1208) = "Vitesse de téléchargement: "
                StringaTesto(1209) = "Téléchrgé"
                StringaTesto(1210) = "Vitesse: calcul..."
                StringaTesto(1211) = "Vitesse: "
                StringaTesto(1212) = "Annulé"
                StringaTesto(1213) = "Télécharger avortés"
                StringaTesto(1214) = "Aborted"

                StringaTesto(1272) = "Il n'y a pas des ports série"

                StringaTesto(1438) = "Impossible d'ouvrir le port série sélectionné"
                StringaTesto(1439) = "Erreur de time-out sur le branchement à l'instrument. Vérifier les propriétés du port série, redébrancher l'instrument et l'alimenter."

                StringaTesto(1471) = "Unité de mesure"
                StringaTesto(1473) = "Unité de mesure de la température"

                StringaTesto(1489) = "Programmations générales"
                StringaTesto(1493) = "MODBUS-RTU"

                StringaTesto(1525) = "8N1 [Sans parité, 1 bit d'arrêt]"
                StringaTesto(1526) = "8N2 [Sans parité, 2 bits d'arrêt]"
                StringaTesto(1527) = "8E1 [Parité paire, 1 bit d'arrêt]"
                StringaTesto(1528) = "8E2 [Parité paire, 2 bits d'arrêt]"
                StringaTesto(1529) = "8O1 [Parité impaire, 1 bit d'arrêt]"
                StringaTesto(1530) = "8O2 [Parité impaire, 2 bits d'arrêt]"
                StringaTesto(1535) = "Adresse MODBUS"
                StringaTesto(1536) = "Baudrate MODBUS"
                StringaTesto(1537) = "Interface MODBUS"
                StringaTesto(1538) = "Bit de parité et d'arrêt MODBUS"
                StringaTesto(1539) = "Temps d'attente après transmission MODBUS"
                StringaTesto(1540) = "Réception immédiate"
                StringaTesto(1541) = "Attente 3,5 caractères"

                StringaTesto(1543) = "Lire"
                StringaTesto(1544) = "Ouvrir"
                StringaTesto(1545) = "Sauver"
                StringaTesto(1548) = "Programmations instrument"
                StringaTesto(1559) = "Quelques paramètres ont été modifiés. Voulez-vous sauver la configuration?"
                StringaTesto(1560) = "Télécharger les valeurs de setup d'un fichier"
                StringaTesto(1561) = "Sauver les valeurs affichées de setup dans un fichier"
                StringaTesto(1562) = "Lire les valeurs de setup"
                StringaTesto(1563) = "Transmettre les valeurs de setup"
                StringaTesto(1564) = "Sortir du setup "

                StringaTesto(1565) = "Calibrage HR"
                StringaTesto(1566) = "Calibrage température"
                StringaTesto(1567) = "Calibrage NTC"
                StringaTesto(1568) = "Calibrage Pt100"

                StringaTesto(1569) = "Cal. NTC = -30 °C"
                StringaTesto(1570) = "Cal. NTC = 0 °C"
                StringaTesto(1571) = "Cal. NTC = 80 °C"
                StringaTesto(1572) = "Cal. Pt100 = 100 Ohm (0°C)"
                StringaTesto(1573) = "Cal. Pt100 = 138.51 Ohm (100°C)"
                StringaTesto(1574) = "Cal. HR 75% @ t=20°C"
                StringaTesto(1575) = "Cal. HR 33% @ t=20°C"
                StringaTesto(1576) = "Calibrage humidité relative"

                StringaTesto(1577) = "HD48... ANALOGIQUE"
                StringaTesto(1578) = "HD48S... MODBUS"
        End Select
    End Sub

End Module
