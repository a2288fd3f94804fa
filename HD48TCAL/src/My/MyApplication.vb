' At startup, copies command-line arguments into the shared Variabili settings: the first sets the
' usage type and the second the language. With no arguments, or if reading them throws, both fall
' back to "U" and "ENG".
Namespace My

    ' Le routine seguenti consentono di gestire eventi specifici dell'applicazione.
    Partial Friend Class MyApplication
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ParseCommandLineArgs()
        End Sub
        Private Sub ParseCommandLineArgs()
            Try
                If (My.Application.CommandLineArgs.Count > 0) Then

                    ' The first argument is stored exactly as given, with no check against the
                    ' expected codes.
                    Variabili.tipoUtilizzo = My.Application.CommandLineArgs.Item(0)
                    ' With only one argument the language keeps its default.
                    If My.Application.CommandLineArgs.Count > 1 Then Variabili.lingua = My.Application.CommandLineArgs.Item(1)
                Else
                    Variabili.tipoUtilizzo = "U"
                    Variabili.lingua = "ENG"
                End If
            Catch ex As Exception
                ' Both values are reset here, overwriting a usage type that may already have been
                ' set from the first argument.
                Variabili.tipoUtilizzo = "U"
                Variabili.lingua = "ENG"
            End Try
        End Sub
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
        End Sub
    End Class

End Namespace
