' Test helpers: the stand-ins' start scripts and the answers to the program's message boxes.

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Aiuti

    ''' <summary>
    ''' Runs a script of stubs/ with bash and returns the last line it prints.
    ''' </summary>
    Function AvviaStub(script As String, ParamArray argomenti() As String) As String
        Dim radice As String = IO.Path.GetFullPath(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Aiuti).Assembly.Location), "../../../../.."))
        Dim info As New ProcessStartInfo("bash", IO.Path.Combine(radice, "stubs", script) & " " & String.Join(" ", argomenti)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            Dim righe() As String = p.StandardOutput.ReadToEnd().Trim().Split(CChar(vbLf))
            p.WaitForExit()
            Return righe(righe.Length - 1).Trim()
        End Using
    End Function

End Module

''' <summary>
''' While alive, answers each message box the program shows on this thread: keeps its texts and
''' clicks the button whose text is the given answer.
''' </summary>
Friend Class RispostaMessaggi
    Implements IDisposable

    Private WithEvents timer As New Timer With {.Interval = 100}
    Private ReadOnly risposta As String
    Public ReadOnly Testi As New List(Of String)

    Sub New(risposta As String)
        Me.risposta = risposta
        timer.Start()
    End Sub

    Private Sub timer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name <> "MessageBoxForm" Then Continue For
            For Each campo In f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                If campo.FieldType Is GetType(String) Then Testi.Add(CStr(campo.GetValue(f)))
            Next
            For Each b As Button In f.Controls.OfType(Of Button)()
                If b.Text.Replace("&", "") = risposta Then b.PerformClick() : Return
            Next
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
