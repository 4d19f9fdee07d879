<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BoxNomeFile
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
        Me.BoxInputNomeFile = New BoxTesto.BoxTesto.BoxTesto()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PulsanteDiRicerca = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BoxInputNomeFile
        '
        Me.BoxInputNomeFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxInputNomeFile.ColoreFocus = System.Drawing.Color.WhiteSmoke
        Me.BoxInputNomeFile.Dock = System.Windows.Forms.DockStyle.Left
        Me.BoxInputNomeFile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxInputNomeFile.Location = New System.Drawing.Point(0, 0)
        Me.BoxInputNomeFile.MantieniColore = False
        Me.BoxInputNomeFile.Margin = New System.Windows.Forms.Padding(0)
        Me.BoxInputNomeFile.MaximumSize = New System.Drawing.Size(900, 22)
        Me.BoxInputNomeFile.MinimumSize = New System.Drawing.Size(325, 22)
        Me.BoxInputNomeFile.Multiline = True
        Me.BoxInputNomeFile.Name = "BoxInputNomeFile"
        Me.BoxInputNomeFile.Prestazioni = ""
        Me.BoxInputNomeFile.Size = New System.Drawing.Size(325, 22)
        Me.BoxInputNomeFile.TabIndex = 0
        Me.BoxInputNomeFile.TipoDiTesto = "PERCORSOFILE"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PulsanteDiRicerca
        '
        Me.PulsanteDiRicerca.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PulsanteDiRicerca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PulsanteDiRicerca.ForeColor = System.Drawing.Color.Navy
        Me.PulsanteDiRicerca.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PulsanteDiRicerca.Location = New System.Drawing.Point(325, 0)
        Me.PulsanteDiRicerca.Margin = New System.Windows.Forms.Padding(0)
        Me.PulsanteDiRicerca.Name = "PulsanteDiRicerca"
        Me.PulsanteDiRicerca.Size = New System.Drawing.Size(85, 22)
        Me.PulsanteDiRicerca.TabIndex = 1
        Me.PulsanteDiRicerca.Text = "Cerca..."
        Me.PulsanteDiRicerca.UseVisualStyleBackColor = False
        '
        'BoxNomeFile
        '
        Me.AutoSize = True
        Me.Controls.Add(Me.PulsanteDiRicerca)
        Me.Controls.Add(Me.BoxInputNomeFile)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "BoxNomeFile"
        Me.Size = New System.Drawing.Size(410, 25)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BoxInputNomeFile As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents PulsanteDiRicerca As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

End Class
