
''' <summary>
''' Prepares the program's settings at start: Main only calls Inizializzazioni, which takes the
''' drive from the application folder and makes a settings folder there. It writes each default
''' settings file only if it is missing, then reads the language, view choice and data folder back
''' into the shared fields of Variabili. Existing settings files are not overwritten, except
''' DirUser.txt when its data folder has to be created. The language must be read before
''' Dizionario.CaricaLabel runs.
''' </summary>
Module Startup
    Function Main() As Boolean


        Inizializzazioni()

        Return Nothing
    End Function


    Function GetAppDir() As String

        ' ApplicationBase is the folder holding the executable, e.g. C:\Programs\App\, which
        ' Inizializzazioni splits to find the drive.
        Return AppDomain.CurrentDomain.SetupInformation.ApplicationBase
    End Function

    Public Sub Inizializzazioni()
        Dim strDir() As String

        Dim pathApp As String = GetAppDir()
        ' Only the first piece is kept: for C:\Programs\App\ the split gives "C:", so Radice has
        ' no trailing backslash and the settings folder becomes C:\HD48TCAL_INI\.
        strDir = pathApp.Split("\"c)
        Variabili.Radice = strDir(0)


        Variabili.DirectoryIni = Variabili.Radice & "\HD48TCAL_INI\"
        If Not IO.Directory.Exists(Variabili.DirectoryIni) Then
            IO.Directory.CreateDirectory(Variabili.DirectoryIni)
        End If

        ' Each default file below is written only when absent, so edited settings survive
        ' restarts.
        If Not IO.File.Exists(Variabili.DirectoryIni & "DirUser.txt") Then
            IO.File.WriteAllText(Variabili.DirectoryIni & "DirUser.txt", "USERPATH=" & Variabili.Radice & "\MiriLia\HD4817CAL\", System.Text.Encoding.ASCII)
        End If

        If Not IO.File.Exists(Variabili.DirectoryIni & "Language.txt") Then
            ' The default language is Variabili.lingua followed by a carriage return, which the
            ' Trim on reading strips again.
            IO.File.WriteAllText(Variabili.DirectoryIni & "Language.txt", Variabili.lingua & vbCr, System.Text.Encoding.ASCII)
        End If
        If Not IO.File.Exists(Variabili.DirectoryIni & "Instrument.txt") Then
            IO.File.WriteAllText(Variabili.DirectoryIni & "Instrument.txt", "ANALOG TRANSMITTER", System.Text.Encoding.ASCII)
        End If
        Try
            Variabili.Language = IO.File.ReadAllText(Variabili.DirectoryIni & "Language.txt", System.Text.Encoding.ASCII).Trim
        Catch ex As Exception
            Variabili.Language = "ITA"
        End Try
        Try
            ' If loading labels for the chosen language throws, it is retried once with ITA; a
            ' second failure is not caught and ends the initialisation.
            Dizionario.CaricaLabel()
        Catch ex As Exception
            Variabili.Language = "ITA"
            Dizionario.CaricaLabel()
        End Try


        If Not IO.File.Exists(Variabili.DirectoryIni & "TimeServer.txt") Then
            IO.File.WriteAllText(Variabili.DirectoryIni & "TimeServer.txt", "False|tick.usno.navy.mil", System.Text.Encoding.ASCII)
        End If

        If Not IO.File.Exists(Variabili.DirectoryIni & "View.txt") Then
            ' Joining the Boolean True to a string writes the text "True" followed by a new line.
            IO.File.WriteAllText(Variabili.DirectoryIni & "View.txt", True & System.Environment.NewLine, System.Text.Encoding.ASCII)

        End If

        If Not IO.File.Exists(Variabili.DirectoryIni & "Viewdata.txt") Then
            IO.File.WriteAllText(Variabili.DirectoryIni & "Viewdata.txt", "GRAPH_DATA", System.Text.Encoding.ASCII)          ' scelta di visualizzazione schermo tab registrazione
        End If
        Variabili.viewdata = IO.File.ReadAllText(Variabili.DirectoryIni & "Viewdata.txt").Trim


        If Not IO.File.Exists(Variabili.DirectoryIni & "License_ITA.txt") Then
            IO.File.WriteAllText(Variabili.DirectoryIni & "License_ITA.txt", "", System.Text.Encoding.ASCII)
        End If
        If Not IO.File.Exists(Variabili.DirectoryIni & "License_ENG.txt") Then
            IO.File.WriteAllText(Variabili.DirectoryIni & "License_ENG.txt", "", System.Text.Encoding.ASCII)
        End If

        If Not IO.File.Exists(Variabili.DirectoryIni & "UpdatePath.txt") Then
            IO.File.WriteAllText(Variabili.DirectoryIni & "UpdatePath.txt", "http://www.mirilia.com/agg_software/HD4817CAL/", System.Text.Encoding.ASCII)
        End If

        If Not IO.File.Exists(Variabili.DirectoryIni & "LastCOM.txt") Then
            ' The default holds port and baud rate separated by a semicolon, e.g. COM1;115200.
            IO.File.WriteAllText(Variabili.DirectoryIni & "LastCOM.txt", "COM1;" & Variabili.HIGH_BAUDRATE & System.Environment.NewLine, System.Text.Encoding.ASCII)
        End If

        Variabili.DirectoryDati = IO.File.ReadAllText(Variabili.DirectoryIni & "DirUser.txt", System.Text.Encoding.ASCII).Trim
        ' Removing the USERPATH= prefix leaves just the folder, e.g. USERPATH=D:\Data\ becomes
        ' D:\Data\.
        Variabili.DirectoryDati = Variabili.DirectoryDati.Replace("USERPATH=", "").Trim
        ' An empty folder falls back to the default before the folder is made.
        If Variabili.DirectoryDati = "" Then
            Variabili.DirectoryDati = Variabili.Radice & "\MiriLia\HD4817CAL\"
        End If
        If Not IO.Directory.Exists(Variabili.DirectoryDati) Then
            IO.Directory.CreateDirectory(Variabili.DirectoryDati)
            ' DirUser.txt keeps the folder just made, so later runs use it too.
            IO.File.WriteAllText(Variabili.DirectoryIni & "DirUser.txt", "USERPATH=" & Variabili.DirectoryDati, System.Text.Encoding.ASCII)
        End If

        ' Separators follow the current culture; under it-IT, for example, the decimal separator
        ' is a comma.
        Variabili.SeparatoreDecimale = Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator
        Variabili.SeparatoreOre = Globalization.DateTimeFormatInfo.CurrentInfo.TimeSeparator
        Variabili.SeparatoreData = Globalization.DateTimeFormatInfo.CurrentInfo.DateSeparator
        Variabili.SeparatoreElenco = Globalization.CultureInfo.CurrentCulture.TextInfo.ListSeparator


    End Sub

End Module
