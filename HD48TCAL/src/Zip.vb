Imports ICSharpCode.SharpZipLib

''' <summary>
''' Builds zip archives from one file or a whole folder tree, and extracts archives, using
''' SharpZipLib.
''' </summary>
Public Class Zip


    'Funzione principale richiamata dal frame
    Public Sub ZipFile(ByVal ZipFilePath As String, ByVal OriginalFilePath As String)
        Dim newFile As IO.FileStream = Nothing
        Try

            'Istanzio il file object del file che ho passato
            Dim fileObj As New IO.FileInfo(OriginalFilePath)

            'Istanzio il file object dello zip che avrò alla fine e nomino
            newFile = IO.File.Create(ZipFilePath)

            'Istanzio ed associo lo zip output stream che andrà nel file object dello ZIP finale
            Dim objZipOutputStream As New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(newFile)

            'Imposto alcune proprietà dello stream
            objZipOutputStream.SetLevel(6)
            '6 è medio, il massimo è 9, il minimo è 0)

            'Richiamo la funzione AddFile2Zip
            AddFile2Zip(objZipOutputStream, fileObj, "")

            'Termino la scrittura nello zip
            objZipOutputStream.Finish()
            ' Finish writes the archive's central directory. Close also closes newFile, releasing
            ' the zip file.
            objZipOutputStream.Close()

        Catch ex As Exception
            ' A failed zip releases the zip file before the error goes on.
            If newFile IsNot Nothing Then newFile.Close()
            Throw ex

        End Try
    End Sub


    ''' <summary>
    ''' The folder's own name becomes the top level in the archive. For example, zipping
    ''' C:\Data\Monitor gives the entries "Monitor/" and "Monitor/a.txt".
    ''' </summary>
    Public Sub ZipFolder(ByVal ZipFilePath As String, ByVal OriginalFolderPath As String)


        Dim newFile As IO.FileStream = Nothing
        Try
            'Istanzio il file object della cartella che ho passato
            Dim fileObj As New IO.DirectoryInfo(OriginalFolderPath)

            'Istanzio il file object dello zip che avrò alla fine e nomino
            newFile = IO.File.Create(ZipFilePath)

            'Istanzio ed associo lo zip output stream che andrà nel file object dello ZIP finale
            Dim objZipOutputStream As New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(newFile)

            'Imposto alcune proprietà dello stream
            objZipOutputStream.SetLevel(6) '6 è medio, il massimo è 9, il minimo è 0)

            'Richiamo la funzione ricorsiva AddFolder2Zip
            AddFolder2Zip(objZipOutputStream, fileObj, "")

            'Termino la scrittura nello zip
            objZipOutputStream.Finish()
            objZipOutputStream.Close()


        Catch ex As Exception
            ' A failed zip releases the zip file before the error goes on.
            If newFile IsNot Nothing Then newFile.Close()
            Throw ex


        End Try

    End Sub


    Public Sub Unzip(ByVal Source As String, ByVal DestFolder As String)

        Dim sharpzip As New ICSharpCode.SharpZipLib.Zip.ZipFile(IO.File.OpenRead(Source))
        Dim ze As ICSharpCode.SharpZipLib.Zip.ZipEntry

        ' Size is the number of entries. It bounds the loop over the sequential input stream,
        ' which reads entries in archive order.
        Dim numfile As Integer = sharpzip.Size
        sharpzip.Close()


        Dim objZipInputStream As New ICSharpCode.SharpZipLib.Zip.ZipInputStream(IO.File.OpenRead(Source))
        ' The trailing separator keeps a sibling such as "C:\outX" from passing the prefix test
        ' for "C:\out".
        Dim destRoot As String = IO.Path.GetFullPath(DestFolder & "\")

        For y As Integer = 1 To numfile

            ze = New ICSharpCode.SharpZipLib.Zip.ZipEntry(objZipInputStream.GetNextEntry)
            Dim filename As String = DestFolder & "\" & ze.Name
            ' An entry whose resolved path leaves the destination, such as "..\a.txt", stops the
            ' extraction with an IOException.
            If Not IO.Path.GetFullPath(filename).StartsWith(destRoot, StringComparison.OrdinalIgnoreCase) Then
                objZipInputStream.Close()
                Throw New IO.IOException("Zip entry is outside the destination folder: " & ze.Name)
            End If
            ' A folder entry, such as "Monitor/", comes before its files and makes their folder.
            If ze.IsDirectory Then
                IO.Directory.CreateDirectory(filename)
                Continue For
            End If
            ' An archive with no folder entries gets the file's folder here.
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(filename))
            Dim objFS As IO.FileStream = IO.File.Create(filename)
            Dim objbyte As Byte
            ' Copies exactly the entry's uncompressed size, one byte at a time.
            For x As Long = 1 To ze.Size

                objbyte = CByte(objZipInputStream.ReadByte)
                objFS.WriteByte(objbyte)
            Next
            objFS.Close()

        Next
        objZipInputStream.Close()


    End Sub


    'esegue la funzione di compressione
    Private Sub AddFolder2Zip(ByVal zip As ICSharpCode.SharpZipLib.Zip.ZipOutputStream, ByVal di As System.IO.DirectoryInfo, ByVal internalzippath As String)

        Dim CRC As New ICSharpCode.SharpZipLib.Checksum.Crc32
        Dim ZE As New ICSharpCode.SharpZipLib.Zip.ZipEntry(internalzippath & di.Name & "/")
        ' The CRC of no data is 0, and a directory entry carries no data.
        ZE.Crc = CRC.Value
        zip.PutNextEntry(ZE)

        'Percorro tutti i files della cartella corrente e li passo allo zip output stream
        For Each fi As IO.FileInfo In di.GetFiles

            AddFile2Zip(zip, fi, internalzippath & di.Name & "/")

        Next

        'Richiamo ricorsivamente questa stessa funzione su tutte le sottocartelle del ramo in cui mi trovo
        For Each diTmp As IO.DirectoryInfo In di.GetDirectories

            AddFolder2Zip(zip, diTmp, internalzippath & di.Name & "/")

        Next

    End Sub


    Private Sub AddFile2Zip(ByVal zip As ICSharpCode.SharpZipLib.Zip.ZipOutputStream, ByVal fi As IO.FileInfo, ByVal internalzippath As String)

        Dim contents() As Byte
        Dim CRC As New ICSharpCode.SharpZipLib.Checksum.Crc32
        Dim ZE As ICSharpCode.SharpZipLib.Zip.ZipEntry

        'Istanzio lo stream di file che leggerà poi i dati da zippare
        'da questo momento con lo stream inesorabilmente aperto il file è in uso,
        'cioè non è disponibile con accessi in scrittura
        Dim myStream As IO.FileStream = IO.File.OpenRead(fi.FullName)

        ' The whole file is held in memory. An empty file gives an empty array. A file of 2 GB or
        ' more overflows CInt and throws.
        ReDim contents(CInt(myStream.Length) - 1)

        'Leggo tutti i dati del file corrente
        myStream.Read(contents, 0, contents.Length)

        'Creo il nome del file che avrò dentro lo zip, senza il nome della cartella di origine
        ZE = New ICSharpCode.SharpZipLib.Zip.ZipEntry(internalzippath & fi.Name)

        'Associo le proprietà del file originale al file zippato
        ZE.DateTime = Date.Now

        'Se non disabilito questa proprietà viene sommato all'ultimo risultato letto dallo stream, perciò con valore più basso
        ZE.Size = myStream.Length

        'Chiudo lo stream e quindi rilascio il file originale
        myStream.Close()

        ' Size and Crc are both set before PutNextEntry, so the entry header already carries them
        ' when the data is written.
        CRC.Reset()
        CRC.Update(contents)

        'Associo il risultato letto dal file stream al checksum crc32
        ZE.Crc = CRC.Value

        'Creo il file dentro lo zip
        zip.PutNextEntry(ZE)

        'Scrivo tutti i bytes del file letto nello stream dello zip
        zip.Write(contents, 0, contents.Length)

    End Sub

End Class
