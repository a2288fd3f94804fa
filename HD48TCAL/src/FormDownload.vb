Imports System.Net 'per HttpWebRequest... 
Imports System.IO 'anche 
Imports System.Diagnostics 'per creare lo stopwatch 
Imports Microsoft.VisualBasic.FileIO


Public Class FormDownload
    ''' <summary>
    ''' Gate read by FormDownload_FormClosing: while it is False every close request is cancelled,
    ''' so each path that really closes the form sets it to True first.
    ''' </summary>
    Dim fg_Abort As Boolean = False
    Dim zip As Zip = New Zip


    Dim m_RemotePath As String = String.Empty
    Dim m_UpdateFileName As String = "Update.txt"
    Dim m_ErrorMessage As String = Dizionario.StringaTesto(1113)
    ''' <summary>
    ''' Set from LocalFile just before the worker starts, so DoWork writes to the path chosen by
    ''' UpdateFiles.
    ''' </summary>
    Dim whereToSave As String 'cartella in cui salvare il file 

    ''' <summary>
    ''' Returns True when the program can start without updating. It returns False after a download
    ''' has been started, or after the start was refused because the address was not usable.
    ''' </summary>
    Public Function VerificaAggiornamentoSW() As Boolean

        ' The trimmed file content is the base URL of the update folder. Both the list name and
        ' each package name are appended to it, so it must end with its separator.
        RemotePath = File.ReadAllText(Variabili.DirectoryIni & "UpdatePath.txt").Trim
        ' Overrides the "Update.txt" default held in m_UpdateFileName.
        UpdateFileName = "MyUpdate.dat"

        ' UpdateFiles returns False only after it has set RemoteFile and LocalFile, which is what
        ' eseguiDownload needs.
        If UpdateFiles(RemotePath) = True Then
            Return True
        Else
            eseguiDownload()
            Return False
        End If


    End Function

    ''' <summary>
    ''' Signature matched by ChangeTexts, so the worker thread can hand progress to the UI thread
    ''' through Me.Invoke.
    ''' </summary>
    Public Delegate Sub ChangeTextsSafe(ByVal length As Long, ByVal position As Integer, _
                                        ByVal percent As Integer, ByVal speed As Double) 'funzione per cambiare le label dal thread 
    Public Delegate Sub DownloadCompleteSafe(ByVal cancelled As Boolean) 'funzione che viene chiamata quando il download è completato 

    ''' <summary>
    ''' Runs on the UI thread through Me.Invoke. Cancelled is True both after a user cancel and
    ''' after a failed request.
    ''' </summary>
    Public Sub DownloadComplete(ByVal cancelled As Boolean)

        btnCancel.Enabled = False


        If cancelled Then

            Label4.Text = Dizionario.StringaTesto(1212)

            MessageBox.Show(Dizionario.StringaTesto(1213), Dizionario.StringaTesto(1214), MessageBoxButtons.OK, _
                          MessageBoxIcon.Information)


            fg_Abort = True
            Me.Close()

        Else
            Label4.Text = Dizionario.StringaTesto(1206)

            ' Only a package whose name contains ".zip" is unpacked and installed. Any other
            ' downloaded file stays where it is, and the labels are simply reset.
            If LocalFile.Contains(".zip") Then

                ' LocalFile already lies inside the Update folder, so the package is expanded next
                ' to itself.
                zip.Unzip(LocalFile, Application.StartupPath & "\Update")

                ' The updater is copied out of the Update folder, overwriting any older copy, so
                ' that it does not run from the folder it will install from.
                File.Copy(Application.StartupPath & "\Update\AutoUpdateSW.exe", Application.StartupPath & "\AutoUpdateSW.exe", True)

                ' Command passes this program's own command-line arguments on to the updater.
                System.Diagnostics.Process.Start(Application.StartupPath & "\AutoUpdateSW.exe", Command)

                fg_Abort = True
                Me.Close()


            End If

        End If

        ' Also runs after Me.Close in the branches above, leaving the form in its idle state.
        ProgressBar1.Value = 0
        Label3.Text = Dizionario.StringaTesto(1207)
        Label2.Text = Dizionario.StringaTesto(1208)
        Label4.Text = ""
    End Sub

    ''' <summary>
    ''' Byte counts are shown in KB with two decimals, for example a length of 5000 shows 4.88 KB.
    ''' </summary>
    Public Sub ChangeTexts(ByVal length As Long, ByVal position As Integer, _
                           ByVal percent As Integer, ByVal speed As Double)

        Label3.Text = Dizionario.StringaTesto(1207) & Math.Round((length / 1024), 2) & " KB"
        Label4.Text = Dizionario.StringaTesto(1209) & Math.Round((position / 1024), 2) & " KB of " & Math.Round((length / 1024), 2) & "KB (" & percent & "%)"

        ' The worker passes -1 until it has timed its first five chunks.
        If speed = -1 Then
            Label2.Text = Dizionario.StringaTesto(1210)
        Else
            Label2.Text = Dizionario.StringaTesto(1211) & Math.Round((speed / 1024), 2) & " KB/s"
        End If

        ' Percent comes from the worker's byte ratio and feeds the bar directly.
        ProgressBar1.Value = percent

    End Sub

    Private Sub eseguiDownload()


        If RemoteFile <> "" AndAlso RemoteFile.StartsWith("http://") Then

            whereToSave = LocalFile

            btnCancel.Enabled = True

            ' DoWork runs on a pool thread, so every control update from it goes through
            ' Me.Invoke.
            BackgroundWorker1.RunWorkerAsync() 'parte il download 

        Else
            MessageBox.Show(Dizionario.StringaTesto(1204), Dizionario.StringaTesto(1205), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    ''' <summary>
    ''' Streams the response in 4096-byte chunks into whereToSave, reporting after each read, and
    ''' ends by calling DownloadComplete once with the cancel state.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim bytesReceived As Integer
        Dim bytesCompleted As Integer
        Dim percentComplete As Short
        Dim totalBytes As Long
        Dim speed As Double = -1
        Dim ms As New Stopwatch()
        Dim chunkCount As Integer = 0
        Dim request As HttpWebRequest
        Dim response As HttpWebResponse
        Dim fs As FileStream
        Try
            request = DirectCast(WebRequest.Create(RemoteFile), HttpWebRequest)

            response = DirectCast(request.GetResponse(), HttpWebResponse)


        Catch ex As Exception

            ' A failed request or response is reported, then treated as a cancelled download,
            ' which closes the form.
            MessageBox.Show(Dizionario.StringaTesto(1200) & vbCrLf & Dizionario.StringaTesto(1201) & vbCrLf & _
                             Dizionario.StringaTesto(1202), Dizionario.StringaTesto(1203), MessageBoxButtons.OK, _
                             MessageBoxIcon.Stop)
            Dim d As New DownloadCompleteSafe(AddressOf DownloadComplete)
            Me.Invoke(d, New Object() {True})

            Exit Sub
        End Try

        ' ContentLength is -1 when the server sends no length. In that case the percentage below
        ' stays 0.
        totalBytes = response.ContentLength

        Dim c As New ChangeTextsSafe(AddressOf ChangeTexts)

        ' Resets the display to zero bytes before the first read.
        Me.Invoke(c, New Object() {totalBytes, 0, 0, 0})

        ' FileMode.Create truncates any file already at that path.
        fs = New FileStream(whereToSave, FileMode.Create)

        ' The file and the response are closed also when the download fails midway.
        Try
            Do While True
                ' Cancellation is seen only between chunks, so a pending read finishes first.
                If BackgroundWorker1.CancellationPending Then Exit Do

                ' The stopwatch is started on each pass but reset only every fifth chunk, so it
                ' accumulates the time of five reads and writes.
                ms.Start()

                Dim bytes As Byte() = New Byte(4095) {}
                bytesReceived = response.GetResponseStream().Read(bytes, 0, 4096)
                bytesCompleted += bytesReceived
                ' Example: 2048 of 8192 bytes gives 25. The Double result is rounded into the
                ' Short.
                If totalBytes > 0 Then percentComplete = CLng(bytesCompleted) * 100 / totalBytes

                ' Reported before the zero-byte check, so the final call shows the full count.
                Me.Invoke(c, New Object() {totalBytes, bytesCompleted, percentComplete, speed})

                ' A read of zero bytes marks the end of the stream.
                If bytesReceived = 0 Then Exit Do

                fs.Write(bytes, 0, bytesReceived)

                ms.Stop()

                chunkCount += 1

                If chunkCount >= 5 Then

                    ' Five chunks of 4096 bytes make 20480 bytes. Example: 400 ms gives 20480 /
                    ' 0.4 = 51200 B/s, shown as 50 KB/s.
                    speed = 20480 / (ms.ElapsedMilliseconds / 1000)

                    ms.Reset()

                    chunkCount = 0

                End If
            Loop
        Finally
            response.GetResponseStream().Close()
            fs.Close()
        End Try

        ' On cancel the partial file is removed before the form is told, so no truncated package
        ' remains.
        If BackgroundWorker1.CancellationPending Then
            File.Delete(whereToSave)
            Dim g As New DownloadCompleteSafe(AddressOf DownloadComplete)
            Me.Invoke(g, New Object() {True})
        Else
            Dim d As New DownloadCompleteSafe(AddressOf DownloadComplete)
            Me.Invoke(d, New Object() {False})
        End If

    End Sub

    Private Sub mainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Raised for the whole load and cleared at the end.
        fg_busy = True
        ' imposta il cursore a clessidra
        Me.Cursor = Cursors.WaitCursor

        Main()

        Me.Text = "HD4817CAL"
        Label12.Text = Dizionario.StringaTesto(1198)
        Label4.Text = ""
        btnCancel.Text = Dizionario.StringaTesto(1145)
        ' On False, fg_Abort is still False, so FormClosing cancels this close and the form stays
        ' up for the download.
        If VerificaAggiornamentoSW() = False Then
            Me.Close()
        Else

            MinimizeBox = True
            Me.Refresh()


            ' On True the main form is shown and this one closes for good.
            Try
                Form1.Show()
            Catch ex As Exception
                MessageBox.Show(ex.ToString(), "HD4817CAL", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try

            fg_Abort = True
            Me.Close()
        End If

        fg_busy = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click


        ' Only Yes sets fg_Abort and asks the worker to stop. DownloadComplete then closes the
        ' form once the worker exits.
        Dim result As DialogResult = MessageBox.Show(Dizionario.StringaTesto(1199), "HD4817CAL", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If result = Windows.Forms.DialogResult.Yes Then
            fg_Abort = True
            BackgroundWorker1.CancelAsync()
        Else
            ' Keeps the form unclosable while the download continues.
            fg_Abort = False
        End If

    End Sub


    ''' <summary>
    ''' Reads the remote update list and decides whether an update is needed. It returns True to
    ''' carry on without updating, on any download failure, parsing failure or refusal, and False
    ''' once a package has been chosen.
    ''' </summary>
    Public Function UpdateFiles(Optional ByVal RemotePath As String = "") As Boolean

        ' An empty argument reuses the stored path; a non-empty one is stored for later calls.
        If RemotePath = "" Then
            RemotePath = m_RemotePath
        Else
            m_RemotePath = RemotePath
        End If

        UpdateFiles = False

        Dim ToDelete As String = ".ToDelete"
        Dim objWebClient As New WebClient()

        Try

            'cancello la cartella temporanea
            If System.IO.Directory.Exists(Application.StartupPath & "\Update") = True Then
                ' The Update folder is emptied by deleting and recreating it, so nothing from an
                ' earlier run is left in it.
                System.IO.Directory.Delete(Application.StartupPath & "\Update", True)
            End If
            If System.IO.Directory.Exists(Application.StartupPath & "\Update") = False Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\Update")
            End If
            Dim fileCanc As String
            ' Dir with a pattern starts the search and Dir() with no argument continues it. Files
            ' that cannot be deleted are skipped silently.
            fileCanc = Dir(Application.StartupPath & "\*" & ToDelete)
            Do Until fileCanc = ""
                Try
                    File.Delete(Application.StartupPath & "\" & fileCanc)
                Catch ex As Exception

                End Try
                fileCanc = Dir()
            Loop




            Dim UpdateData As String = objWebClient.DownloadString(RemotePath & UpdateFileName) 'leggo il file update 
            UpdateData = Replace(UpdateData, vbLf, "")
            Dim Linee() As String = Split(UpdateData, vbCr)
            UpdateData = ""
            For Each linea As String In Linee
                If InStr(linea, "'") <> 0 Then linea = Strings.Left(linea, InStr(linea, "'") - 1)
                If linea.Trim <> "" Then
                    If UpdateData <> "" Then UpdateData = UpdateData & vbCr
                    UpdateData = UpdateData & linea.Trim
                End If
            Next linea

        Catch ex As Exception
            ' Any failure up to here, such as an unreachable server, lets the program start
            ' without updating.
            UpdateFiles = True : Exit Function
        End Try

        '-- Crea un elenco dell'aggiornamento 

        Try
            '- cancella tutti i file ToDelete
            Dim objFile As String
            objFile = Dir(Application.StartupPath & "\Update\*" & ToDelete)
            Do Until objFile = ""
                Try
                    File.Delete(Application.StartupPath & "\Update\" & objFile)
                Catch ex As Exception

                End Try
                objFile = Dir()
            Loop



            '- legge il nuovo file update 
            Dim UpdateNewData As String = objWebClient.DownloadString(RemotePath & UpdateFileName) 'leggo il file update 
            UpdateNewData = Replace(UpdateNewData, vbLf, "")
            Dim Linee() As String = Split(UpdateNewData, vbCr)
            UpdateNewData = ""
            For Each linea As String In Linee
                If InStr(linea, "'") <> 0 Then linea = Strings.Left(linea, InStr(linea, "'") - 1)
                If linea.Trim <> "" Then
                    If UpdateNewData <> "" Then UpdateNewData = UpdateNewData & vbCr
                    UpdateNewData = UpdateNewData & linea.Trim
                End If
            Next linea
            Dim UpdateNewLines() As String = Split(UpdateNewData, vbCr)
            ' The first line must be name;version with a four-part version. It is compared with
            ' Application.ProductVersion, and the update is offered only when it is higher.
            Dim NewInfo() As String = Split(UpdateNewLines(0), ";")

            '- vede se c'è una versione più alta 
            If GetVersion(NewInfo(1)) > GetVersion(Application.ProductVersion) Then
                '- chiede di procedere all'aggiornamento 
                Dim result As DialogResult = MessageBox.Show(Dizionario.StringaTesto(1114) & "HD4817CAL" & Dizionario.StringaTesto(1115), "HD4817CAL", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                If result = Windows.Forms.DialogResult.Yes Then

                    Me.Show()
                    Me.Refresh()

                    ' Each line is name[;rule]. A lone name means replace, "delete" means remove
                    ' if present, and "?" means copy only if missing. A version means replace when
                    ' higher than the file's FileVersionInfo version.
                    For Each linea As String In UpdateNewLines
                        NewInfo = Split(linea, ";")
                        Dim Elimina As Boolean = False
                        Dim Sostituisci As Boolean = False
                        Dim FileTemp As String = Application.StartupPath & "\Update\" & Now.TimeOfDay.TotalMilliseconds
                        Dim FileReplace As String = Application.StartupPath & "\Update\" & NewInfo(0).Trim
                        ' A name that leads out of the Update folder, such as "..\x.exe", is an update error.
                        If Not Path.GetFullPath(FileReplace.Replace("\", "/")).StartsWith(Path.GetFullPath(Application.StartupPath & "/Update/"), StringComparison.OrdinalIgnoreCase) Then Throw New IOException(NewInfo(0))
                        Dim Esiste As Boolean = File.Exists(FileReplace)

                        If NewInfo.Length = 1 Then
                            Sostituisci = True
                            Elimina = Esiste
                        ElseIf NewInfo(1).Trim = "delete" Then
                            Elimina = Esiste
                        ElseIf NewInfo(1).Trim = "?" Then
                            Sostituisci = Not Esiste
                        Else
                            If Esiste Then
                                Dim MyFileInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(FileReplace)
                                Sostituisci = GetVersion(NewInfo(1).Trim) > GetVersion(MyFileInfo.FileMajorPart & "." & MyFileInfo.FileMinorPart & "." & MyFileInfo.FileBuildPart & "." & MyFileInfo.FilePrivatePart)
                                Elimina = Sostituisci
                            Else
                                Sostituisci = True
                            End If

                        End If

                        ' The package URL is the base path plus the listed name. Returning here
                        ' means the first line of the list is the one that gets downloaded.
                        RemoteFile = RemotePath & NewInfo(0).Trim
                        LocalFile = FileReplace
                        Return False


                    Next


                Else
                    Return True
                End If
            Else
                Return True
            End If


        Catch ex As Exception

            ' Reached for missing fields, versions with fewer than four parts, and the path check
            ' above. The program then starts without updating.
            MessageBox.Show(ErrorMessage, "HD4817CAL", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return True
        End Try


        Return UpdateFiles

    End Function


    ''' <summary>
    ''' Base URL shared by UpdateFiles and the package address it builds.
    ''' </summary>
    Public Property RemotePath() As String
        Get
            Return m_RemotePath
        End Get
        Set(ByVal value As String)
            m_RemotePath = value
        End Set
    End Property

    Public Property UpdateFileName() As String
        Get
            Return m_UpdateFileName
        End Get
        Set(ByVal value As String)
            m_UpdateFileName = value
        End Set
    End Property

    Public Property ErrorMessage() As String
        Get
            Return m_ErrorMessage
        End Get
        Set(ByVal value As String)
            m_ErrorMessage = value
        End Set
    End Property

    Private Function GetVersion(ByVal Version As String) As String
        Dim V() As String
        V = Split(Version, ".")
        Return String.Format("{0:00000}{1:00000}{2:00000}{3:00000}", Int(V(0)), Int(V(1)), Int(V(2)), Int(V(3)))
    End Function


    ''' <summary>
    ''' Any close attempted while fg_Abort is False, including the user's, is cancelled. A permitted
    ''' close also restores the cursor set during load.
    ''' </summary>
    Private Sub FormDownload_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Not fg_Abort Then
            e.Cancel = True
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub


End Class
