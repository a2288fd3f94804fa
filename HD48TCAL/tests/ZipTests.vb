''' <summary>
''' Tests the Zip class by round-tripping a small tree of files through its archive methods, then
''' checks that extraction refuses an entry aimed outside the target folder. Each test builds its
''' files under the unique temporary folder and compares the bytes it reads back.
''' </summary>
Public Class ZipTests

    ''' <summary>
    ''' xUnit creates a new class instance for each test, so every test gets its own GUID-named
    ''' folder.
    ''' </summary>
    Private ReadOnly cartella As String = IO.Path.Combine(IO.Path.GetTempPath(), "hd48tcal-zip-" & Guid.NewGuid().ToString("N"))

    <Fact>
    Sub ZipFolder_ZipFile_Unzip_RestituisconoIFile()
        Dim dati As String = IO.Path.Combine(cartella, "Monitor")
        IO.Directory.CreateDirectory(IO.Path.Combine(dati, "Sub"))
        IO.File.WriteAllText(IO.Path.Combine(dati, "a.txt"), "prima riga" & vbCrLf & "seconda")
        IO.File.WriteAllBytes(IO.Path.Combine(dati, "Sub", "b.bin"), {0, 1, 2, 255})
        ' This file is empty and sits outside Monitor, so it covers the zero-length case through
        ' the single-file archive.
        IO.File.WriteAllText(IO.Path.Combine(cartella, "c.txt"), "")

        Dim z As New Zip
        z.ZipFolder(IO.Path.Combine(cartella, "cartella.zip"), dati)
        z.ZipFile(IO.Path.Combine(cartella, "file.zip"), IO.Path.Combine(cartella, "c.txt"))
        Dim uscita As String = IO.Path.Combine(cartella, "out")
        IO.Directory.CreateDirectory(uscita)
        ' The assertions below expect entries under a Monitor prefix, so the folder archive must
        ' keep the folder's own name.
        z.Unzip(IO.Path.Combine(cartella, "cartella.zip"), uscita)
        ' A longer file already there is replaced whole.
        IO.File.WriteAllText(IO.Path.Combine(uscita, "c.txt"), "vecchio contenuto")
        z.Unzip(IO.Path.Combine(cartella, "file.zip"), uscita)

        Assert.Equal("prima riga" & vbCrLf & "seconda", IO.File.ReadAllText(IO.Path.Combine(uscita, "Monitor", "a.txt")))
        Assert.Equal(New Byte() {0, 1, 2, 255}, IO.File.ReadAllBytes(IO.Path.Combine(uscita, "Monitor", "Sub", "b.bin")))
        Assert.Equal("", IO.File.ReadAllText(IO.Path.Combine(uscita, "c.txt")))
    End Sub

    <Fact>
    Sub Unzip_RifiutaUnaVoceFuoriDallaDestinazione()
        Dim uscita As String = IO.Path.Combine(cartella, "out")
        IO.Directory.CreateDirectory(uscita)
        Dim archivio As String = IO.Path.Combine(cartella, "evil.zip")
        Using s As New ZipOutputStream(IO.File.Create(archivio))
            Dim contenuto() As Byte = {65, 66}
            ' The relative name resolves to cartella\evil.txt, one level above uscita.
            s.PutNextEntry(New ZipEntry("../evil.txt") With {.Size = contenuto.Length})
            s.Write(contenuto, 0, contenuto.Length)
        End Using

        Dim errore = Assert.Throws(Of IO.IOException)(Sub() Call New Zip().Unzip(archivio, uscita))
        Assert.Contains("outside the destination", errore.Message)
        ' The exception alone is not enough; nothing may have been written outside the
        ' destination.
        Assert.False(IO.File.Exists(IO.Path.Combine(cartella, "evil.txt")))
    End Sub

End Class
