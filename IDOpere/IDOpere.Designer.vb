<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IDOpere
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblGC = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblIdentificazione = New System.Windows.Forms.Label()
        Me.gboCorrispondenze = New System.Windows.Forms.GroupBox()
        Me.lbl91 = New System.Windows.Forms.Label()
        Me.lbl71 = New System.Windows.Forms.Label()
        Me.lbl143 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboIDOpere = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LblTestoDestinazione = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LblTestoCategoria = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.gboCorrispondenze.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.lblGC)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.gboCorrispondenze)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cboIDOpere)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(515, 359)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "OPERA"
        '
        'lblGC
        '
        Me.lblGC.BackColor = System.Drawing.Color.Beige
        Me.lblGC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGC.Location = New System.Drawing.Point(305, 15)
        Me.lblGC.Name = "lblGC"
        Me.lblGC.Size = New System.Drawing.Size(74, 23)
        Me.lblGC.TabIndex = 20
        Me.lblGC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblIdentificazione)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(7, 161)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(502, 120)
        Me.GroupBox4.TabIndex = 19
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "IDENTIFICAZIONE"
        '
        'lblIdentificazione
        '
        Me.lblIdentificazione.BackColor = System.Drawing.Color.Beige
        Me.lblIdentificazione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIdentificazione.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIdentificazione.Location = New System.Drawing.Point(10, 15)
        Me.lblIdentificazione.Name = "lblIdentificazione"
        Me.lblIdentificazione.Size = New System.Drawing.Size(485, 100)
        Me.lblIdentificazione.TabIndex = 0
        Me.lblIdentificazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gboCorrispondenze
        '
        Me.gboCorrispondenze.Controls.Add(Me.lbl91)
        Me.gboCorrispondenze.Controls.Add(Me.lbl71)
        Me.gboCorrispondenze.Controls.Add(Me.lbl143)
        Me.gboCorrispondenze.Controls.Add(Me.Label5)
        Me.gboCorrispondenze.Controls.Add(Me.Label4)
        Me.gboCorrispondenze.Controls.Add(Me.Label3)
        Me.gboCorrispondenze.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboCorrispondenze.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.gboCorrispondenze.Location = New System.Drawing.Point(7, 287)
        Me.gboCorrispondenze.Name = "gboCorrispondenze"
        Me.gboCorrispondenze.Size = New System.Drawing.Size(502, 65)
        Me.gboCorrispondenze.TabIndex = 18
        Me.gboCorrispondenze.TabStop = False
        Me.gboCorrispondenze.Text = "CORRISPONDENZE"
        '
        'lbl91
        '
        Me.lbl91.BackColor = System.Drawing.Color.SeaShell
        Me.lbl91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl91.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl91.Location = New System.Drawing.Point(125, 40)
        Me.lbl91.Name = "lbl91"
        Me.lbl91.Size = New System.Drawing.Size(365, 20)
        Me.lbl91.TabIndex = 5
        Me.lbl91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl71
        '
        Me.lbl71.BackColor = System.Drawing.Color.SeaShell
        Me.lbl71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl71.Location = New System.Drawing.Point(340, 15)
        Me.lbl71.Name = "lbl71"
        Me.lbl71.Size = New System.Drawing.Size(150, 20)
        Me.lbl71.TabIndex = 4
        Me.lbl71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl143
        '
        Me.lbl143.BackColor = System.Drawing.Color.SeaShell
        Me.lbl143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl143.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl143.Location = New System.Drawing.Point(125, 15)
        Me.lbl143.Name = "lbl143"
        Me.lbl143.Size = New System.Drawing.Size(70, 20)
        Me.lbl143.TabIndex = 3
        Me.lbl143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 20)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "D.M. 232/1991"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(220, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 20)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "D.M. 18/11/1971"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Legge 143/1949"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Candara", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 23)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "ID Opere:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboIDOpere
        '
        Me.cboIDOpere.BackColor = System.Drawing.SystemColors.Window
        Me.cboIDOpere.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIDOpere.FormattingEnabled = True
        Me.cboIDOpere.Location = New System.Drawing.Point(80, 15)
        Me.cboIDOpere.Name = "cboIDOpere"
        Me.cboIDOpere.Size = New System.Drawing.Size(74, 23)
        Me.cboIDOpere.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Candara", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(171, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 23)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Grado di complessità:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LblTestoDestinazione)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 95)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(502, 60)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "DESTINAZIONE FUNZIONALE"
        '
        'LblTestoDestinazione
        '
        Me.LblTestoDestinazione.BackColor = System.Drawing.Color.Beige
        Me.LblTestoDestinazione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTestoDestinazione.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTestoDestinazione.Location = New System.Drawing.Point(10, 18)
        Me.LblTestoDestinazione.Name = "LblTestoDestinazione"
        Me.LblTestoDestinazione.Size = New System.Drawing.Size(485, 35)
        Me.LblTestoDestinazione.TabIndex = 7
        Me.LblTestoDestinazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LblTestoCategoria)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(500, 55)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "CATEGORIA"
        '
        'LblTestoCategoria
        '
        Me.LblTestoCategoria.BackColor = System.Drawing.Color.Beige
        Me.LblTestoCategoria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTestoCategoria.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTestoCategoria.Location = New System.Drawing.Point(10, 18)
        Me.LblTestoCategoria.Name = "LblTestoCategoria"
        Me.LblTestoCategoria.Size = New System.Drawing.Size(485, 30)
        Me.LblTestoCategoria.TabIndex = 6
        Me.LblTestoCategoria.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'IDOpere
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "IDOpere"
        Me.Size = New System.Drawing.Size(520, 365)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.gboCorrispondenze.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LblTestoDestinazione As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LblTestoCategoria As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboIDOpere As System.Windows.Forms.ComboBox
    Friend WithEvents gboCorrispondenze As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl91 As System.Windows.Forms.Label
    Friend WithEvents lbl71 As System.Windows.Forms.Label
    Friend WithEvents lbl143 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblIdentificazione As System.Windows.Forms.Label
    Friend WithEvents lblGC As System.Windows.Forms.Label

End Class
