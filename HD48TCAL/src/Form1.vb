''' <summary>
''' The main window. Its menu opens the MODBUS link window and the help.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "HD4817CAL"
        ' Menu captions are looked up in StringaTesto by number, while the window title above is a
        ' fixed string.
        StrumentiToolStripMenuItem.Text = StringaTesto(14)
        ModbusToolStripMenuItem.Text = StringaTesto(1578)
        HelpToolStripMenuItem.Text = StringaTesto(15)
        ManualeToolStripMenuItem.Text = StringaTesto(16)
    End Sub

    Private Sub ModbusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModbusToolStripMenuItem.Click
        ' FormModbus here is the form's default instance, so every click shows and brings forward
        ' the same window instead of opening another.
        FormModbus.Show()
        FormModbus.Activate()
    End Sub

    Private Sub ManualeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualeToolStripMenuItem.Click
        Dim help As New FormHelpView
        help.Show()
    End Sub

End Class
