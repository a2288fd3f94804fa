<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormModbus
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LabelPorta = New System.Windows.Forms.Label
        Me.LabelStato = New System.Windows.Forms.Label
        Me.ButtonConnetti = New System.Windows.Forms.Button
        Me.ButtonSetup = New System.Windows.Forms.Button
        Me.ListBox_SerCmd = New System.Windows.Forms.ListBox
        Me.LabelSpedito = New System.Windows.Forms.Label
        Me.LabelRicevuto = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'SerialPort1
        '
        Me.SerialPort1.NewLine = vbCr
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'LabelPorta
        '
        Me.LabelPorta.AutoSize = True
        Me.LabelPorta.Location = New System.Drawing.Point(12, 17)
        Me.LabelPorta.Name = "LabelPorta"
        Me.LabelPorta.TabIndex = 0
        '
        'LabelStato
        '
        Me.LabelStato.AutoSize = True
        Me.LabelStato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelStato.Location = New System.Drawing.Point(12, 45)
        Me.LabelStato.Name = "LabelStato"
        Me.LabelStato.TabIndex = 1
        '
        'ButtonConnetti
        '
        Me.ButtonConnetti.Image = My.Resources.Resources.wrench_connection
        Me.ButtonConnetti.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonConnetti.Location = New System.Drawing.Point(250, 10)
        Me.ButtonConnetti.Name = "ButtonConnetti"
        Me.ButtonConnetti.Size = New System.Drawing.Size(130, 30)
        Me.ButtonConnetti.TabIndex = 2
        Me.ButtonConnetti.UseVisualStyleBackColor = True
        '
        'ButtonSetup
        '
        Me.ButtonSetup.Image = My.Resources.Resources.gear
        Me.ButtonSetup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonSetup.Location = New System.Drawing.Point(250, 45)
        Me.ButtonSetup.Name = "ButtonSetup"
        Me.ButtonSetup.Size = New System.Drawing.Size(130, 30)
        Me.ButtonSetup.TabIndex = 3
        Me.ButtonSetup.UseVisualStyleBackColor = True
        '
        'ListBox_SerCmd
        '
        Me.ListBox_SerCmd.Location = New System.Drawing.Point(12, 85)
        Me.ListBox_SerCmd.Name = "ListBox_SerCmd"
        Me.ListBox_SerCmd.Size = New System.Drawing.Size(368, 134)
        Me.ListBox_SerCmd.TabIndex = 4
        '
        'LabelSpedito
        '
        Me.LabelSpedito.AutoSize = True
        Me.LabelSpedito.Location = New System.Drawing.Point(12, 228)
        Me.LabelSpedito.Name = "LabelSpedito"
        Me.LabelSpedito.TabIndex = 5
        '
        'LabelRicevuto
        '
        Me.LabelRicevuto.AutoSize = True
        Me.LabelRicevuto.Location = New System.Drawing.Point(12, 250)
        Me.LabelRicevuto.Name = "LabelRicevuto"
        Me.LabelRicevuto.TabIndex = 6
        '
        'FormModbus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 276)
        Me.Controls.Add(Me.LabelPorta)
        Me.Controls.Add(Me.LabelStato)
        Me.Controls.Add(Me.ButtonConnetti)
        Me.Controls.Add(Me.ButtonSetup)
        Me.Controls.Add(Me.ListBox_SerCmd)
        Me.Controls.Add(Me.LabelSpedito)
        Me.Controls.Add(Me.LabelRicevuto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FormModbus"
        Me.Text = "HD48S... MODBUS"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LabelPorta As System.Windows.Forms.Label
    Friend WithEvents LabelStato As System.Windows.Forms.Label
    Friend WithEvents ButtonConnetti As System.Windows.Forms.Button
    Friend WithEvents ButtonSetup As System.Windows.Forms.Button
    Friend WithEvents ListBox_SerCmd As System.Windows.Forms.ListBox
    Friend WithEvents LabelSpedito As System.Windows.Forms.Label
    Friend WithEvents LabelRicevuto As System.Windows.Forms.Label
End Class
