Public Class AvvioTests

    <Fact>
    Sub Inizializzazioni_CreaLaCartellaIniEIFileDiDefault_ETieneLanguageModificato()
        Dim cartella As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HD48TCAL_INI")
        If IO.Directory.Exists(cartella) Then IO.Directory.Delete(cartella, True)
        lingua = "ENG"

        Inizializzazioni()

        For Each nome In {"DirUser.txt", "Language.txt", "Instrument.txt", "TimeServer.txt", "View.txt", "Viewdata.txt",
                          "License_ITA.txt", "License_ENG.txt", "LastCOM.txt", "UpdatePath.txt"}
            Assert.True(IO.File.Exists(IO.Path.Combine(cartella, nome)), nome)
        Next
        Assert.Equal("COM1;115200", IO.File.ReadAllText(IO.Path.Combine(cartella, "LastCOM.txt")).Trim)
        Assert.Equal("Tools", StringaTesto(14))

        ' A DirUser.txt with no folder falls back to the default folder and makes it.
        IO.File.WriteAllText(IO.Path.Combine(cartella, "DirUser.txt"), "USERPATH=")
        Inizializzazioni()
        Assert.Equal(Radice & "\MiriLia\HD4817CAL\", DirectoryDati)
        Assert.True(IO.Directory.Exists(DirectoryDati))

        IO.File.WriteAllText(IO.Path.Combine(cartella, "Language.txt"), "ITA")
        Try
            Inizializzazioni()
            Assert.Equal("ITA", IO.File.ReadAllText(IO.Path.Combine(cartella, "Language.txt")))
            Assert.Equal("Strumenti", StringaTesto(14))
        Finally
            IO.File.WriteAllText(IO.Path.Combine(cartella, "Language.txt"), "ENG")
            Inizializzazioni()
        End Try
    End Sub

    <Fact>
    Sub CaricaLabel_NormalizzaLaLingua()
        Language = "xENGx"
        CaricaLabel()
        Assert.Equal("ENG", Language)
        Assert.Equal("Tools", StringaTesto(14))

        ' The first code found wins.
        Language = "ENG ITA"
        CaricaLabel()
        Assert.Equal("ITA", Language)
        Assert.Equal("Strumenti", StringaTesto(14))

        ' Lower case matches no code: the texts already loaded stay.
        Language = "eng"
        CaricaLabel()
        Assert.Equal("eng", Language)
        Assert.Equal("Strumenti", StringaTesto(14))

        ' BRA sets the update and download texts and the model choices too.
        Language = "BRA"
        CaricaLabel()
        Assert.Equal("New version of ", StringaTesto(1114))
        Assert.Equal("Downloaded ", StringaTesto(1209))
        Assert.Equal("HD48... ANALOG", StringaTesto(1577))

        Language = "ENG"
        CaricaLabel()
    End Sub

    ''' <summary>
    ''' Starts the program as its users do, with UpdatePath.txt pointing at the given address, and
    ''' returns the width of the first window it shows; Return answers a question when asked.
    ''' </summary>
    Private Function AvviaProgramma(url As String, risposta As Boolean) As Integer
        Inizializzazioni()
        IO.File.WriteAllText(DirectoryIni & "UpdatePath.txt", url)
        Dim cartella As String = AppDomain.CurrentDomain.BaseDirectory
        Dim info As New ProcessStartInfo("mono", "HD48TCAL.exe U ENG") With {.WorkingDirectory = cartella, .UseShellExecute = False}
        Using p As Process = Process.Start(info)
            Dim finestra As String = Xdotool("search --sync --onlyvisible --name HD4817CAL getwindowgeometry")
            If risposta Then
                Xdotool("key Return")
                Assert.True(p.WaitForExit(60000))
            Else
                p.Kill()
            End If
            Return CInt(finestra.Split({"Geometry: "}, StringSplitOptions.None)(1).Split("x"c)(0))
        End Using
    End Function

    Private Function Xdotool(argomenti As String) As String
        Using p As Process = Process.Start(New ProcessStartInfo("xdotool", argomenti) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

    <Fact>
    Sub Aggiornamento_NuovaVersioneAvviaAutoUpdateSW_AltrimentiApreForm1()
        Dim registro As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AutoUpdateSW.log")
        IO.File.Delete(registro)

        ' The same version and no server open the main window at once; the question is a small box.
        Dim versione As String = GetType(FormDownload).Assembly.GetName().Version.ToString()
        Assert.InRange(AvviaProgramma(AvviaStub("update-server.sh", versione, "8765"), False), 700, 2000)
        Assert.InRange(AvviaProgramma("http://127.0.0.1:9/", False), 700, 2000)
        Assert.False(IO.File.Exists(registro))

        ' A newer version asks, downloads, unzips and hands its arguments to the updater. The
        ' archive is over 21 MB, where the percent of the bytes received passes Integer, and
        ' holds a file in a folder that has no folder entry.
        Dim url As String = AvviaStub("update-server.sh", "9.9.9.9", "8765")
        Dim dati As String = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(dati, New Byte(22000000) {})
        Using archivio As New ZipFile(IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/bin/update/Update.zip")))
            archivio.BeginUpdate()
            archivio.Add(New StaticDiskDataSource(dati), "Dati/Dati.bin", CompressionMethod.Stored)
            archivio.CommitUpdate()
        End Using
        IO.File.Delete(dati)
        Assert.InRange(AvviaProgramma(url, True), 100, 500)
        Assert.Contains(vbTab & "U ENG", IO.File.ReadAllText(registro))
    End Sub

End Class
