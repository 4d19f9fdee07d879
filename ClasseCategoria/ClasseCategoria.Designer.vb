Partial Class ClasseCategoria
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbCLASSE As System.Windows.Forms.Label
    Friend WithEvents lbCATEGORIA As System.Windows.Forms.Label
    Friend WithEvents cboCATEGORIA As System.Windows.Forms.ComboBox
    Friend WithEvents BoxdiTestoCATEGORIA As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxdiTestoCLASSE As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents cboCLASSE As System.Windows.Forms.ComboBox

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cboCATEGORIA = New System.Windows.Forms.ComboBox
        Me.cboCLASSE = New System.Windows.Forms.ComboBox
        Me.lbCATEGORIA = New System.Windows.Forms.Label
        Me.lbCLASSE = New System.Windows.Forms.Label
        Me.BoxdiTestoCLASSE = New BoxTesto.BoxTesto.BoxTesto
        Me.BoxdiTestoCATEGORIA = New BoxTesto.BoxTesto.BoxTesto
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.BoxdiTestoCATEGORIA)
        Me.GroupBox1.Controls.Add(Me.BoxdiTestoCLASSE)
        Me.GroupBox1.Controls.Add(Me.cboCATEGORIA)
        Me.GroupBox1.Controls.Add(Me.cboCLASSE)
        Me.GroupBox1.Controls.Add(Me.lbCATEGORIA)
        Me.GroupBox1.Controls.Add(Me.lbCLASSE)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(385, 155)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "OPERA"
        '
        'cboCATEGORIA
        '
        Me.cboCATEGORIA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboCATEGORIA.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCATEGORIA.ForeColor = System.Drawing.Color.Black
        Me.cboCATEGORIA.Items.AddRange(New Object() {" a", " b", " c", " d", " e", " f", " g"})
        Me.cboCATEGORIA.Location = New System.Drawing.Point(30, 105)
        Me.cboCATEGORIA.Name = "cboCATEGORIA"
        Me.cboCATEGORIA.Size = New System.Drawing.Size(40, 27)
        Me.cboCATEGORIA.TabIndex = 5
        '
        'cboCLASSE
        '
        Me.cboCLASSE.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboCLASSE.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCLASSE.ForeColor = System.Drawing.Color.Black
        Me.cboCLASSE.Items.AddRange(New Object() {" 1", " 2", " 3", " 4", " 5", " 6", " 7", " 8", " 9"})
        Me.cboCLASSE.Location = New System.Drawing.Point(30, 45)
        Me.cboCLASSE.Name = "cboCLASSE"
        Me.cboCLASSE.Size = New System.Drawing.Size(40, 27)
        Me.cboCLASSE.TabIndex = 4
        '
        'lbCATEGORIA
        '
        Me.lbCATEGORIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCATEGORIA.Location = New System.Drawing.Point(10, 85)
        Me.lbCATEGORIA.Name = "lbCATEGORIA"
        Me.lbCATEGORIA.Size = New System.Drawing.Size(86, 15)
        Me.lbCATEGORIA.TabIndex = 1
        Me.lbCATEGORIA.Text = "CATEGORIA"
        '
        'lbCLASSE
        '
        Me.lbCLASSE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCLASSE.Location = New System.Drawing.Point(10, 25)
        Me.lbCLASSE.Name = "lbCLASSE"
        Me.lbCLASSE.Size = New System.Drawing.Size(86, 15)
        Me.lbCLASSE.TabIndex = 0
        Me.lbCLASSE.Text = "CLASSE"
        Me.lbCLASSE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxdiTestoCLASSE
        '
        Me.BoxdiTestoCLASSE.BackColor = System.Drawing.Color.Gainsboro
        Me.BoxdiTestoCLASSE.ColoreFocus = System.Drawing.Color.Gainsboro
        Me.BoxdiTestoCLASSE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxdiTestoCLASSE.ForeColor = System.Drawing.Color.Crimson
        Me.BoxdiTestoCLASSE.Location = New System.Drawing.Point(95, 20)
        Me.BoxdiTestoCLASSE.MantieniColore = True
        Me.BoxdiTestoCLASSE.Multiline = True
        Me.BoxdiTestoCLASSE.Name = "BoxdiTestoCLASSE"
        Me.BoxdiTestoCLASSE.Prestazioni = ""
        Me.BoxdiTestoCLASSE.ReadOnly = True
        Me.BoxdiTestoCLASSE.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BoxdiTestoCLASSE.Size = New System.Drawing.Size(280, 60)
        Me.BoxdiTestoCLASSE.TabIndex = 6
        Me.BoxdiTestoCLASSE.TipoDiTesto = ""
        '
        'BoxdiTestoCATEGORIA
        '
        Me.BoxdiTestoCATEGORIA.BackColor = System.Drawing.Color.Gainsboro
        Me.BoxdiTestoCATEGORIA.ColoreFocus = System.Drawing.Color.Gainsboro
        Me.BoxdiTestoCATEGORIA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxdiTestoCATEGORIA.ForeColor = System.Drawing.Color.Crimson
        Me.BoxdiTestoCATEGORIA.Location = New System.Drawing.Point(95, 85)
        Me.BoxdiTestoCATEGORIA.MantieniColore = True
        Me.BoxdiTestoCATEGORIA.Multiline = True
        Me.BoxdiTestoCATEGORIA.Name = "BoxdiTestoCATEGORIA"
        Me.BoxdiTestoCATEGORIA.Prestazioni = ""
        Me.BoxdiTestoCATEGORIA.ReadOnly = True
        Me.BoxdiTestoCATEGORIA.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BoxdiTestoCATEGORIA.Size = New System.Drawing.Size(280, 60)
        Me.BoxdiTestoCATEGORIA.TabIndex = 7
        Me.BoxdiTestoCATEGORIA.TipoDiTesto = ""
        '
        'ClasseCategoria
        '
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.Name = "ClasseCategoria"
        Me.Size = New System.Drawing.Size(385, 155)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
