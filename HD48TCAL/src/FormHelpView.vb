''' <summary>
''' Shows a help page in an embedded browser, picking the page by language when the form loads. Load
''' chooses the path, starts navigation and hides the browser. DocumentCompleted shows the browser
''' again once a page has loaded.
''' </summary>
Public Class FormHelpView

#Region " Test on 20121123 "

    Private Sub FormHelpView_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "Help HD4817CAL MODBUS"
        Me.ClientSize = New System.Drawing.Size(800, 600)

        Try
            ' Path is the application directory, then the help folder, then Variabili.Language,
            ' then Home.htm; GetAppDir's result is joined with no separator added.
            Dim helpFilePath As String = GetAppDir() & "Help_HD4817CAL_MODBUS\" & Variabili.Language & "\Home.htm"
            Dim fInfo As New System.IO.FileInfo(helpFilePath)
            If fInfo.Exists Then
            Else
                ' When the language page is missing, ITA, ENG, FRA and SPA are tried in that
                ' order, keeping the first that exists; if none exists, the SPA path stays
                ' assigned.
                helpFilePath = GetAppDir() & "Help_HD4817CAL_MODBUS\ITA\Home.htm"
                Dim fInfo_Ita As New System.IO.FileInfo(helpFilePath)
                If fInfo_Ita.Exists Then
                Else
                    helpFilePath = GetAppDir() & "Help_HD4817CAL_MODBUS\ENG\Home.htm"
                    Dim fInfo_Eng As New System.IO.FileInfo(helpFilePath)
                    If fInfo_Eng.Exists Then
                    Else
                        helpFilePath = GetAppDir() & "Help_HD4817CAL_MODBUS\FRA\Home.htm"
                        Dim fInfo_Fra As New System.IO.FileInfo(helpFilePath)
                        If fInfo_Fra.Exists Then
                        Else
                            helpFilePath = GetAppDir() & "Help_HD4817CAL_MODBUS\SPA\Home.htm"
                            Dim fInfo_Spa As New System.IO.FileInfo(helpFilePath)
                            If fInfo_Spa.Exists Then
                            Else
                            End If
                        End If
                    End If
                End If
            End If
            ' The Uri must be absolute; if the path cannot be parsed that way, the constructor
            ' throws and the Catch leaves the form blank.
            webBrowser1.Url = New System.Uri(helpFilePath, UriKind.Absolute)

            ' Hidden until DocumentCompleted fires.
            webBrowser1.Visible = False

        Catch ex As Exception
            'il file di help non esiste e l'applicazione non si interrompe
        End Try

    End Sub

    Private Sub webBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles webBrowser1.DocumentCompleted
        webBrowser1.Visible = True
    End Sub

#End Region

End Class
