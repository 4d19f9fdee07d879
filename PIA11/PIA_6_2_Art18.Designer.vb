Partial Class PIA_6_2_Art18
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PIA_6_2_Art18))
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.cmdESCI = New System.Windows.Forms.Button()
        Me.tbCalcoloRipartizione = New System.Windows.Forms.TabControl()
        Me.tpCalcolo = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.gbImporto = New System.Windows.Forms.GroupBox()
        Me.lbImportoLavori = New System.Windows.Forms.Label()
        Me.cdImportoLavori = New BoxNumerico.BoxNumerico()
        Me.gbComplessita = New System.Windows.Forms.GroupBox()
        Me.Complessita4 = New Opzione.opzione()
        Me.Complessita3 = New Opzione.opzione()
        Me.Complessita2 = New Opzione.opzione()
        Me.Complessita1 = New Opzione.opzione()
        Me.gbIncentivo = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cdImportoRipartito = New BoxNumerico.BoxNumerico()
        Me.lbIMPORTOINCENTIVO = New System.Windows.Forms.Label()
        Me.cdPercentualeIncentivo = New BoxNumerico.BoxNumerico()
        Me.lblPercentuale = New System.Windows.Forms.Label()
        Me.lbPERCENTUALEINCENTIVO = New System.Windows.Forms.Label()
        Me.cdImportoIncentivo = New BoxNumerico.BoxNumerico()
        Me.tpTecnici = New System.Windows.Forms.TabPage()
        Me.cmdHELP1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.gbTecnico1 = New System.Windows.Forms.GroupBox()
        Me.btNome1 = New System.Windows.Forms.ComboBox()
        Me.gbFasi1 = New System.Windows.Forms.GroupBox()
        Me.FaseE1 = New Scelta.Scelta()
        Me.FaseD1 = New Scelta.Scelta()
        Me.FaseC1 = New Scelta.Scelta()
        Me.FaseB1 = New Scelta.Scelta()
        Me.lbNome1 = New System.Windows.Forms.Label()
        Me.lbProfilo1 = New System.Windows.Forms.Label()
        Me.Profilo1 = New System.Windows.Forms.ComboBox()
        Me.Prestazione1 = New BoxNumerico.BoxNumerico()
        Me.Importo1 = New BoxNumerico.BoxNumerico()
        Me.lbImporto1 = New System.Windows.Forms.Label()
        Me.lbPrestazione1 = New System.Windows.Forms.Label()
        Me.gbTecnico2 = New System.Windows.Forms.GroupBox()
        Me.btNome2 = New System.Windows.Forms.ComboBox()
        Me.gbFasi2 = New System.Windows.Forms.GroupBox()
        Me.FaseE2 = New Scelta.Scelta()
        Me.FaseD2 = New Scelta.Scelta()
        Me.FaseC2 = New Scelta.Scelta()
        Me.FaseB2 = New Scelta.Scelta()
        Me.lbNome2 = New System.Windows.Forms.Label()
        Me.lbProfilo2 = New System.Windows.Forms.Label()
        Me.Profilo2 = New System.Windows.Forms.ComboBox()
        Me.Prestazione2 = New BoxNumerico.BoxNumerico()
        Me.Importo2 = New BoxNumerico.BoxNumerico()
        Me.lbImporto2 = New System.Windows.Forms.Label()
        Me.lbPrestazione2 = New System.Windows.Forms.Label()
        Me.gbTecnico3 = New System.Windows.Forms.GroupBox()
        Me.btNome3 = New System.Windows.Forms.ComboBox()
        Me.gbFasi3 = New System.Windows.Forms.GroupBox()
        Me.FaseE3 = New Scelta.Scelta()
        Me.FaseD3 = New Scelta.Scelta()
        Me.FaseC3 = New Scelta.Scelta()
        Me.FaseB3 = New Scelta.Scelta()
        Me.lbNome3 = New System.Windows.Forms.Label()
        Me.lbProfilo3 = New System.Windows.Forms.Label()
        Me.Profilo3 = New System.Windows.Forms.ComboBox()
        Me.Prestazione3 = New BoxNumerico.BoxNumerico()
        Me.Importo3 = New BoxNumerico.BoxNumerico()
        Me.lbImporto3 = New System.Windows.Forms.Label()
        Me.lbPrestazione3 = New System.Windows.Forms.Label()
        Me.gbTecnico4 = New System.Windows.Forms.GroupBox()
        Me.btNome4 = New System.Windows.Forms.ComboBox()
        Me.gbFasi4 = New System.Windows.Forms.GroupBox()
        Me.FaseE4 = New Scelta.Scelta()
        Me.FaseD4 = New Scelta.Scelta()
        Me.FaseC4 = New Scelta.Scelta()
        Me.FaseB4 = New Scelta.Scelta()
        Me.lbNome4 = New System.Windows.Forms.Label()
        Me.lbProfilo4 = New System.Windows.Forms.Label()
        Me.Profilo4 = New System.Windows.Forms.ComboBox()
        Me.Prestazione4 = New BoxNumerico.BoxNumerico()
        Me.Importo4 = New BoxNumerico.BoxNumerico()
        Me.lbImporto4 = New System.Windows.Forms.Label()
        Me.lbPrestazione4 = New System.Windows.Forms.Label()
        Me.gbTecnico5 = New System.Windows.Forms.GroupBox()
        Me.btNome5 = New System.Windows.Forms.ComboBox()
        Me.gbFasi5 = New System.Windows.Forms.GroupBox()
        Me.FaseE5 = New Scelta.Scelta()
        Me.FaseD5 = New Scelta.Scelta()
        Me.FaseC5 = New Scelta.Scelta()
        Me.faseB5 = New Scelta.Scelta()
        Me.lbPrestazione5 = New System.Windows.Forms.Label()
        Me.lbNome5 = New System.Windows.Forms.Label()
        Me.lbProfilo5 = New System.Windows.Forms.Label()
        Me.Profilo5 = New System.Windows.Forms.ComboBox()
        Me.Prestazione5 = New BoxNumerico.BoxNumerico()
        Me.Importo5 = New BoxNumerico.BoxNumerico()
        Me.lbImporto5 = New System.Windows.Forms.Label()
        Me.gbTecnico6 = New System.Windows.Forms.GroupBox()
        Me.btNome6 = New System.Windows.Forms.ComboBox()
        Me.gbFasi6 = New System.Windows.Forms.GroupBox()
        Me.FaseE6 = New Scelta.Scelta()
        Me.FaseD6 = New Scelta.Scelta()
        Me.FaseC6 = New Scelta.Scelta()
        Me.faseB6 = New Scelta.Scelta()
        Me.lbNome6 = New System.Windows.Forms.Label()
        Me.lbProfilo6 = New System.Windows.Forms.Label()
        Me.Profilo6 = New System.Windows.Forms.ComboBox()
        Me.Prestazione6 = New BoxNumerico.BoxNumerico()
        Me.Importo6 = New BoxNumerico.BoxNumerico()
        Me.lbImporto6 = New System.Windows.Forms.Label()
        Me.lbPrestazione6 = New System.Windows.Forms.Label()
        Me.gbTecnico7 = New System.Windows.Forms.GroupBox()
        Me.btNome7 = New System.Windows.Forms.ComboBox()
        Me.gbFasi7 = New System.Windows.Forms.GroupBox()
        Me.FaseE7 = New Scelta.Scelta()
        Me.FaseD7 = New Scelta.Scelta()
        Me.Fasec7 = New Scelta.Scelta()
        Me.FaseB7 = New Scelta.Scelta()
        Me.lbNome7 = New System.Windows.Forms.Label()
        Me.lbProfilo7 = New System.Windows.Forms.Label()
        Me.Profilo7 = New System.Windows.Forms.ComboBox()
        Me.Prestazione7 = New BoxNumerico.BoxNumerico()
        Me.Importo7 = New BoxNumerico.BoxNumerico()
        Me.lbImporto7 = New System.Windows.Forms.Label()
        Me.lbPrestazione7 = New System.Windows.Forms.Label()
        Me.gbTecnico8 = New System.Windows.Forms.GroupBox()
        Me.btNome8 = New System.Windows.Forms.ComboBox()
        Me.gbFasi8 = New System.Windows.Forms.GroupBox()
        Me.FaseE8 = New Scelta.Scelta()
        Me.FaseD8 = New Scelta.Scelta()
        Me.FaseC8 = New Scelta.Scelta()
        Me.faseB8 = New Scelta.Scelta()
        Me.lbNome8 = New System.Windows.Forms.Label()
        Me.lbProfilo8 = New System.Windows.Forms.Label()
        Me.Profilo8 = New System.Windows.Forms.ComboBox()
        Me.Prestazione8 = New BoxNumerico.BoxNumerico()
        Me.Importo8 = New BoxNumerico.BoxNumerico()
        Me.lbImporto8 = New System.Windows.Forms.Label()
        Me.lbPrestazione8 = New System.Windows.Forms.Label()
        Me.gbTecnico9 = New System.Windows.Forms.GroupBox()
        Me.btNome9 = New System.Windows.Forms.ComboBox()
        Me.gbFasi9 = New System.Windows.Forms.GroupBox()
        Me.FaseE9 = New Scelta.Scelta()
        Me.FaseD9 = New Scelta.Scelta()
        Me.FaseC9 = New Scelta.Scelta()
        Me.FaseB9 = New Scelta.Scelta()
        Me.lbNome9 = New System.Windows.Forms.Label()
        Me.lbProfilo9 = New System.Windows.Forms.Label()
        Me.Profilo9 = New System.Windows.Forms.ComboBox()
        Me.Prestazione9 = New BoxNumerico.BoxNumerico()
        Me.Importo9 = New BoxNumerico.BoxNumerico()
        Me.lbImporto9 = New System.Windows.Forms.Label()
        Me.lbPrestazione9 = New System.Windows.Forms.Label()
        Me.tpRipartizione = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.fraFASE6 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.nTecnici6 = New BoxNumerico.BoxNumerico()
        Me.lblNumeroTecnici = New System.Windows.Forms.Label()
        Me.fraFASE5 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SegnalaNoCollaudo = New Scelta.Scelta()
        Me.nTecnici5 = New BoxNumerico.BoxNumerico()
        Me.fraFASE4 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.nTecnici4 = New BoxNumerico.BoxNumerico()
        Me.fraFASE3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SegnalaNoPianoSicurezza = New Scelta.Scelta()
        Me.nTecnici3 = New BoxNumerico.BoxNumerico()
        Me.fraFASE2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nTecnici2 = New BoxNumerico.BoxNumerico()
        Me.fraFASE1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NomeRUP = New System.Windows.Forms.ComboBox()
        Me.lblNomeRUP = New System.Windows.Forms.Label()
        Me.nTecnici1 = New BoxNumerico.BoxNumerico()
        Me.cmdCALCOLA = New System.Windows.Forms.Button()
        Me.cmdRIPARTISCI = New System.Windows.Forms.Button()
        Me.tbCalcoloRipartizione.SuspendLayout()
        Me.tpCalcolo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbImporto.SuspendLayout()
        Me.gbComplessita.SuspendLayout()
        Me.gbIncentivo.SuspendLayout()
        Me.tpTecnici.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.gbTecnico1.SuspendLayout()
        Me.gbFasi1.SuspendLayout()
        Me.gbTecnico2.SuspendLayout()
        Me.gbFasi2.SuspendLayout()
        Me.gbTecnico3.SuspendLayout()
        Me.gbFasi3.SuspendLayout()
        Me.gbTecnico4.SuspendLayout()
        Me.gbFasi4.SuspendLayout()
        Me.gbTecnico5.SuspendLayout()
        Me.gbFasi5.SuspendLayout()
        Me.gbTecnico6.SuspendLayout()
        Me.gbFasi6.SuspendLayout()
        Me.gbTecnico7.SuspendLayout()
        Me.gbFasi7.SuspendLayout()
        Me.gbTecnico8.SuspendLayout()
        Me.gbFasi8.SuspendLayout()
        Me.gbTecnico9.SuspendLayout()
        Me.gbFasi9.SuspendLayout()
        Me.tpRipartizione.SuspendLayout()
        Me.fraFASE6.SuspendLayout()
        Me.fraFASE5.SuspendLayout()
        Me.fraFASE4.SuspendLayout()
        Me.fraFASE3.SuspendLayout()
        Me.fraFASE2.SuspendLayout()
        Me.fraFASE1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdHelp
        '
        Me.cmdHelp.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdHelp.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHelp.ForeColor = System.Drawing.Color.DarkCyan
        Me.cmdHelp.Location = New System.Drawing.Point(238, 562)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(140, 30)
        Me.cmdHelp.TabIndex = 69
        Me.cmdHelp.Text = "Guida in linea"
        Me.cmdHelp.UseVisualStyleBackColor = False
        '
        'cmdESCI
        '
        Me.cmdESCI.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdESCI.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdESCI.ForeColor = System.Drawing.Color.DarkViolet
        Me.cmdESCI.Location = New System.Drawing.Point(374, 562)
        Me.cmdESCI.Name = "cmdESCI"
        Me.cmdESCI.Size = New System.Drawing.Size(140, 30)
        Me.cmdESCI.TabIndex = 68
        Me.cmdESCI.Text = "ESCI"
        Me.cmdESCI.UseVisualStyleBackColor = False
        '
        'tbCalcoloRipartizione
        '
        Me.tbCalcoloRipartizione.Controls.Add(Me.tpCalcolo)
        Me.tbCalcoloRipartizione.Controls.Add(Me.tpTecnici)
        Me.tbCalcoloRipartizione.Controls.Add(Me.tpRipartizione)
        Me.tbCalcoloRipartizione.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCalcoloRipartizione.Location = New System.Drawing.Point(14, 13)
        Me.tbCalcoloRipartizione.Name = "tbCalcoloRipartizione"
        Me.tbCalcoloRipartizione.SelectedIndex = 0
        Me.tbCalcoloRipartizione.Size = New System.Drawing.Size(712, 540)
        Me.tbCalcoloRipartizione.TabIndex = 67
        '
        'tpCalcolo
        '
        Me.tpCalcolo.BackColor = System.Drawing.Color.AliceBlue
        Me.tpCalcolo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpCalcolo.Controls.Add(Me.Label9)
        Me.tpCalcolo.Controls.Add(Me.GroupBox1)
        Me.tpCalcolo.Controls.Add(Me.gbIncentivo)
        Me.tpCalcolo.ForeColor = System.Drawing.Color.Blue
        Me.tpCalcolo.Location = New System.Drawing.Point(4, 25)
        Me.tpCalcolo.Name = "tpCalcolo"
        Me.tpCalcolo.Size = New System.Drawing.Size(704, 511)
        Me.tpCalcolo.TabIndex = 0
        Me.tpCalcolo.Text = "Calcolo del Fondo , importo ripartito e importi incentivanti"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 483)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(700, 24)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "Inserire il Percentuale da corrispondere al Fondo Risorse Umane"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.gbImporto)
        Me.GroupBox1.Controls.Add(Me.gbComplessita)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(69, 46)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(552, 232)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Determinazione del Fondo risorse Umane"
        '
        'gbImporto
        '
        Me.gbImporto.BackColor = System.Drawing.Color.Transparent
        Me.gbImporto.Controls.Add(Me.lbImportoLavori)
        Me.gbImporto.Controls.Add(Me.cdImportoLavori)
        Me.gbImporto.ForeColor = System.Drawing.Color.Maroon
        Me.gbImporto.Location = New System.Drawing.Point(16, 24)
        Me.gbImporto.Name = "gbImporto"
        Me.gbImporto.Size = New System.Drawing.Size(520, 64)
        Me.gbImporto.TabIndex = 41
        Me.gbImporto.TabStop = False
        Me.gbImporto.Text = "Importo dei Lavori"
        '
        'lbImportoLavori
        '
        Me.lbImportoLavori.BackColor = System.Drawing.Color.Transparent
        Me.lbImportoLavori.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbImportoLavori.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImportoLavori.ForeColor = System.Drawing.Color.Blue
        Me.lbImportoLavori.Location = New System.Drawing.Point(8, 24)
        Me.lbImportoLavori.Name = "lbImportoLavori"
        Me.lbImportoLavori.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbImportoLavori.Size = New System.Drawing.Size(205, 23)
        Me.lbImportoLavori.TabIndex = 1
        Me.lbImportoLavori.Text = "Importo dei lavori  (Ai Fini dell'Appalto) euro"
        Me.lbImportoLavori.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cdImportoLavori
        '
        Me.cdImportoLavori.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdImportoLavori.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoLavori.ConsentiZero = True
        Me.cdImportoLavori.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoLavori.Location = New System.Drawing.Point(256, 25)
        Me.cdImportoLavori.MantieniColore = False
        Me.cdImportoLavori.Multiline = True
        Me.cdImportoLavori.Name = "cdImportoLavori"
        Me.cdImportoLavori.NumeroCifreDecimali = 2
        Me.cdImportoLavori.SempreDecimali = False
        Me.cdImportoLavori.Size = New System.Drawing.Size(150, 23)
        Me.cdImportoLavori.TabIndex = 38
        Me.cdImportoLavori.Text = "0,00"
        Me.cdImportoLavori.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdImportoLavori.Valore = 0.0R
        Me.cdImportoLavori.ValoreMassimo = 1000000000000.0R
        Me.cdImportoLavori.ValoreMinimo = 0R
        '
        'gbComplessita
        '
        Me.gbComplessita.BackColor = System.Drawing.Color.Transparent
        Me.gbComplessita.Controls.Add(Me.Complessita4)
        Me.gbComplessita.Controls.Add(Me.Complessita3)
        Me.gbComplessita.Controls.Add(Me.Complessita2)
        Me.gbComplessita.Controls.Add(Me.Complessita1)
        Me.gbComplessita.ForeColor = System.Drawing.Color.Maroon
        Me.gbComplessita.Location = New System.Drawing.Point(16, 96)
        Me.gbComplessita.Name = "gbComplessita"
        Me.gbComplessita.Size = New System.Drawing.Size(520, 120)
        Me.gbComplessita.TabIndex = 42
        Me.gbComplessita.TabStop = False
        Me.gbComplessita.Text = "Tipologia - Complessità dell'Opera"
        '
        'Complessita4
        '
        Me.Complessita4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Complessita4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Complessita4.ForeColor = System.Drawing.Color.Blue
        Me.Complessita4.Location = New System.Drawing.Point(10, 86)
        Me.Complessita4.Name = "Complessita4"
        Me.Complessita4.Size = New System.Drawing.Size(500, 22)
        Me.Complessita4.TabIndex = 10
        Me.Complessita4.Text = "Normale"
        '
        'Complessita3
        '
        Me.Complessita3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Complessita3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Complessita3.ForeColor = System.Drawing.Color.Blue
        Me.Complessita3.Location = New System.Drawing.Point(10, 64)
        Me.Complessita3.Name = "Complessita3"
        Me.Complessita3.Size = New System.Drawing.Size(500, 22)
        Me.Complessita3.TabIndex = 9
        Me.Complessita3.Text = "Particolarmente complessa"
        '
        'Complessita2
        '
        Me.Complessita2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Complessita2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Complessita2.ForeColor = System.Drawing.Color.Blue
        Me.Complessita2.Location = New System.Drawing.Point(10, 42)
        Me.Complessita2.Name = "Complessita2"
        Me.Complessita2.Size = New System.Drawing.Size(500, 22)
        Me.Complessita2.TabIndex = 8
        Me.Complessita2.Text = "Media complessita"
        '
        'Complessita1
        '
        Me.Complessita1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Complessita1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Complessita1.ForeColor = System.Drawing.Color.Blue
        Me.Complessita1.Location = New System.Drawing.Point(10, 20)
        Me.Complessita1.Name = "Complessita1"
        Me.Complessita1.Size = New System.Drawing.Size(500, 22)
        Me.Complessita1.TabIndex = 7
        Me.Complessita1.Text = "Semplice"
        '
        'gbIncentivo
        '
        Me.gbIncentivo.BackColor = System.Drawing.Color.Transparent
        Me.gbIncentivo.Controls.Add(Me.Label8)
        Me.gbIncentivo.Controls.Add(Me.cdImportoRipartito)
        Me.gbIncentivo.Controls.Add(Me.lbIMPORTOINCENTIVO)
        Me.gbIncentivo.Controls.Add(Me.cdPercentualeIncentivo)
        Me.gbIncentivo.Controls.Add(Me.lblPercentuale)
        Me.gbIncentivo.Controls.Add(Me.lbPERCENTUALEINCENTIVO)
        Me.gbIncentivo.Controls.Add(Me.cdImportoIncentivo)
        Me.gbIncentivo.ForeColor = System.Drawing.Color.Blue
        Me.gbIncentivo.Location = New System.Drawing.Point(69, 286)
        Me.gbIncentivo.Name = "gbIncentivo"
        Me.gbIncentivo.Size = New System.Drawing.Size(552, 120)
        Me.gbIncentivo.TabIndex = 43
        Me.gbIncentivo.TabStop = False
        Me.gbIncentivo.Text = "Ripartizione dell'Incentivo"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(10, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(264, 23)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "Importo Incentivo  Alla Fase di Progettazione"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cdImportoRipartito
        '
        Me.cdImportoRipartito.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cdImportoRipartito.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoRipartito.ConsentiZero = True
        Me.cdImportoRipartito.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoRipartito.Location = New System.Drawing.Point(300, 76)
        Me.cdImportoRipartito.MantieniColore = False
        Me.cdImportoRipartito.Multiline = True
        Me.cdImportoRipartito.Name = "cdImportoRipartito"
        Me.cdImportoRipartito.NumeroCifreDecimali = 2
        Me.cdImportoRipartito.ReadOnly = True
        Me.cdImportoRipartito.SempreDecimali = False
        Me.cdImportoRipartito.Size = New System.Drawing.Size(120, 23)
        Me.cdImportoRipartito.TabIndex = 42
        Me.cdImportoRipartito.Text = "0,00"
        Me.cdImportoRipartito.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cdImportoRipartito.Valore = 0.0R
        Me.cdImportoRipartito.ValoreMassimo = 1000000000000.0R
        Me.cdImportoRipartito.ValoreMinimo = 0R
        '
        'lbIMPORTOINCENTIVO
        '
        Me.lbIMPORTOINCENTIVO.BackColor = System.Drawing.Color.Transparent
        Me.lbIMPORTOINCENTIVO.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbIMPORTOINCENTIVO.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIMPORTOINCENTIVO.ForeColor = System.Drawing.Color.Blue
        Me.lbIMPORTOINCENTIVO.Location = New System.Drawing.Point(10, 53)
        Me.lbIMPORTOINCENTIVO.Name = "lbIMPORTOINCENTIVO"
        Me.lbIMPORTOINCENTIVO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbIMPORTOINCENTIVO.Size = New System.Drawing.Size(264, 23)
        Me.lbIMPORTOINCENTIVO.TabIndex = 10
        Me.lbIMPORTOINCENTIVO.Text = "Importo Incentivo a Ripartire"
        Me.lbIMPORTOINCENTIVO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cdPercentualeIncentivo
        '
        Me.cdPercentualeIncentivo.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cdPercentualeIncentivo.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdPercentualeIncentivo.ConsentiZero = True
        Me.cdPercentualeIncentivo.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdPercentualeIncentivo.Location = New System.Drawing.Point(350, 30)
        Me.cdPercentualeIncentivo.MantieniColore = False
        Me.cdPercentualeIncentivo.Multiline = True
        Me.cdPercentualeIncentivo.Name = "cdPercentualeIncentivo"
        Me.cdPercentualeIncentivo.NumeroCifreDecimali = 2
        Me.cdPercentualeIncentivo.ReadOnly = True
        Me.cdPercentualeIncentivo.SempreDecimali = False
        Me.cdPercentualeIncentivo.Size = New System.Drawing.Size(70, 23)
        Me.cdPercentualeIncentivo.TabIndex = 39
        Me.cdPercentualeIncentivo.Text = "0,00"
        Me.cdPercentualeIncentivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cdPercentualeIncentivo.Valore = 0.0R
        Me.cdPercentualeIncentivo.ValoreMassimo = 10.0R
        Me.cdPercentualeIncentivo.ValoreMinimo = 0R
        '
        'lblPercentuale
        '
        Me.lblPercentuale.BackColor = System.Drawing.Color.Transparent
        Me.lblPercentuale.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercentuale.ForeColor = System.Drawing.Color.Black
        Me.lblPercentuale.Location = New System.Drawing.Point(420, 30)
        Me.lblPercentuale.Name = "lblPercentuale"
        Me.lblPercentuale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercentuale.Size = New System.Drawing.Size(23, 23)
        Me.lblPercentuale.TabIndex = 13
        Me.lblPercentuale.Text = "%"
        Me.lblPercentuale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbPERCENTUALEINCENTIVO
        '
        Me.lbPERCENTUALEINCENTIVO.BackColor = System.Drawing.Color.Transparent
        Me.lbPERCENTUALEINCENTIVO.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbPERCENTUALEINCENTIVO.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPERCENTUALEINCENTIVO.ForeColor = System.Drawing.Color.Blue
        Me.lbPERCENTUALEINCENTIVO.Location = New System.Drawing.Point(10, 30)
        Me.lbPERCENTUALEINCENTIVO.Name = "lbPERCENTUALEINCENTIVO"
        Me.lbPERCENTUALEINCENTIVO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPERCENTUALEINCENTIVO.Size = New System.Drawing.Size(264, 23)
        Me.lbPERCENTUALEINCENTIVO.TabIndex = 8
        Me.lbPERCENTUALEINCENTIVO.Text = "Percentuale Incentivo per Fasi di Progettazione"
        Me.lbPERCENTUALEINCENTIVO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cdImportoIncentivo
        '
        Me.cdImportoIncentivo.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cdImportoIncentivo.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdImportoIncentivo.ConsentiZero = True
        Me.cdImportoIncentivo.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdImportoIncentivo.Location = New System.Drawing.Point(300, 53)
        Me.cdImportoIncentivo.MantieniColore = False
        Me.cdImportoIncentivo.Multiline = True
        Me.cdImportoIncentivo.Name = "cdImportoIncentivo"
        Me.cdImportoIncentivo.NumeroCifreDecimali = 2
        Me.cdImportoIncentivo.ReadOnly = True
        Me.cdImportoIncentivo.SempreDecimali = False
        Me.cdImportoIncentivo.Size = New System.Drawing.Size(120, 23)
        Me.cdImportoIncentivo.TabIndex = 40
        Me.cdImportoIncentivo.Text = "0,00"
        Me.cdImportoIncentivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cdImportoIncentivo.Valore = 0.0R
        Me.cdImportoIncentivo.ValoreMassimo = 1000000000000.0R
        Me.cdImportoIncentivo.ValoreMinimo = 0R
        '
        'tpTecnici
        '
        Me.tpTecnici.AutoScroll = True
        Me.tpTecnici.BackColor = System.Drawing.Color.AliceBlue
        Me.tpTecnici.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpTecnici.Controls.Add(Me.cmdHELP1)
        Me.tpTecnici.Controls.Add(Me.Panel1)
        Me.tpTecnici.Location = New System.Drawing.Point(4, 25)
        Me.tpTecnici.Name = "tpTecnici"
        Me.tpTecnici.Size = New System.Drawing.Size(704, 511)
        Me.tpTecnici.TabIndex = 3
        Me.tpTecnici.Text = "Dati dei tecnici partecipanti alle varie Fasi"
        '
        'cmdHELP1
        '
        Me.cmdHELP1.BackColor = System.Drawing.Color.Transparent
        Me.cmdHELP1.BackgroundImage = CType(resources.GetObject("cmdHELP1.BackgroundImage"), System.Drawing.Image)
        Me.cmdHELP1.ForeColor = System.Drawing.Color.Transparent
        Me.cmdHELP1.Location = New System.Drawing.Point(264, 456)
        Me.cmdHELP1.Name = "cmdHELP1"
        Me.cmdHELP1.Size = New System.Drawing.Size(140, 30)
        Me.cmdHELP1.TabIndex = 120
        Me.cmdHELP1.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.gbTecnico1)
        Me.Panel1.Controls.Add(Me.gbTecnico2)
        Me.Panel1.Controls.Add(Me.gbTecnico3)
        Me.Panel1.Controls.Add(Me.gbTecnico4)
        Me.Panel1.Controls.Add(Me.gbTecnico5)
        Me.Panel1.Controls.Add(Me.gbTecnico6)
        Me.Panel1.Controls.Add(Me.gbTecnico7)
        Me.Panel1.Controls.Add(Me.gbTecnico8)
        Me.Panel1.Controls.Add(Me.gbTecnico9)
        Me.Panel1.Location = New System.Drawing.Point(12, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(680, 422)
        Me.Panel1.TabIndex = 119
        '
        'gbTecnico1
        '
        Me.gbTecnico1.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico1.Controls.Add(Me.btNome1)
        Me.gbTecnico1.Controls.Add(Me.gbFasi1)
        Me.gbTecnico1.Controls.Add(Me.lbNome1)
        Me.gbTecnico1.Controls.Add(Me.lbProfilo1)
        Me.gbTecnico1.Controls.Add(Me.Profilo1)
        Me.gbTecnico1.Controls.Add(Me.Prestazione1)
        Me.gbTecnico1.Controls.Add(Me.Importo1)
        Me.gbTecnico1.Controls.Add(Me.lbImporto1)
        Me.gbTecnico1.Controls.Add(Me.lbPrestazione1)
        Me.gbTecnico1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico1.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico1.Location = New System.Drawing.Point(8, 8)
        Me.gbTecnico1.Name = "gbTecnico1"
        Me.gbTecnico1.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico1.TabIndex = 135
        Me.gbTecnico1.TabStop = False
        Me.gbTecnico1.Text = " Primo Tecnico "
        '
        'btNome1
        '
        Me.btNome1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome1.Location = New System.Drawing.Point(190, 16)
        Me.btNome1.Name = "btNome1"
        Me.btNome1.Size = New System.Drawing.Size(450, 22)
        Me.btNome1.TabIndex = 118
        '
        'gbFasi1
        '
        Me.gbFasi1.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi1.Controls.Add(Me.FaseE1)
        Me.gbFasi1.Controls.Add(Me.FaseD1)
        Me.gbFasi1.Controls.Add(Me.FaseC1)
        Me.gbFasi1.Controls.Add(Me.FaseB1)
        Me.gbFasi1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi1.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi1.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi1.Name = "gbFasi1"
        Me.gbFasi1.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi1.TabIndex = 117
        Me.gbFasi1.TabStop = False
        Me.gbFasi1.Text = "         Nell'Ufficio di Direzione dei Lavori risulta impegnato "
        '
        'FaseE1
        '
        Me.FaseE1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE1.ForeColor = System.Drawing.Color.Blue
        Me.FaseE1.Location = New System.Drawing.Point(468, 20)
        Me.FaseE1.MantieniAltezza = False
        Me.FaseE1.Name = "FaseE1"
        Me.FaseE1.Size = New System.Drawing.Size(150, 18)
        Me.FaseE1.TabIndex = 3
        Me.FaseE1.Text = "Fase E"
        '
        'FaseD1
        '
        Me.FaseD1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD1.ForeColor = System.Drawing.Color.Blue
        Me.FaseD1.Location = New System.Drawing.Point(312, 20)
        Me.FaseD1.MantieniAltezza = False
        Me.FaseD1.Name = "FaseD1"
        Me.FaseD1.Size = New System.Drawing.Size(150, 18)
        Me.FaseD1.TabIndex = 2
        Me.FaseD1.Text = "Fase D"
        '
        'FaseC1
        '
        Me.FaseC1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC1.ForeColor = System.Drawing.Color.Blue
        Me.FaseC1.Location = New System.Drawing.Point(156, 20)
        Me.FaseC1.MantieniAltezza = False
        Me.FaseC1.Name = "FaseC1"
        Me.FaseC1.Size = New System.Drawing.Size(150, 18)
        Me.FaseC1.TabIndex = 1
        Me.FaseC1.Text = "Fase C"
        '
        'FaseB1
        '
        Me.FaseB1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseB1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseB1.ForeColor = System.Drawing.Color.Blue
        Me.FaseB1.Location = New System.Drawing.Point(6, 20)
        Me.FaseB1.MantieniAltezza = False
        Me.FaseB1.Name = "FaseB1"
        Me.FaseB1.Size = New System.Drawing.Size(150, 18)
        Me.FaseB1.TabIndex = 0
        Me.FaseB1.Text = "Fase B"
        '
        'lbNome1
        '
        Me.lbNome1.BackColor = System.Drawing.Color.Transparent
        Me.lbNome1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome1.ForeColor = System.Drawing.Color.Brown
        Me.lbNome1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome1.Location = New System.Drawing.Point(10, 15)
        Me.lbNome1.Name = "lbNome1"
        Me.lbNome1.Size = New System.Drawing.Size(180, 22)
        Me.lbNome1.TabIndex = 101
        Me.lbNome1.Text = "Cognome e Nome"
        Me.lbNome1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo1
        '
        Me.lbProfilo1.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo1.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo1.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo1.Name = "lbProfilo1"
        Me.lbProfilo1.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo1.TabIndex = 102
        Me.lbProfilo1.Text = "Profilo  Professionale"
        Me.lbProfilo1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo1
        '
        Me.Profilo1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo1.ItemHeight = 13
        Me.Profilo1.Items.AddRange(New Object() {"Scientifico - Diploma scuola media secondaria superiore", "Tecnico - Diploma scuola media secondaria superiore", "Tecnico - Laurea triennale", "Scientifico - Laurea quinquennale  ,diploma di laurea  specialistica, magistrale"})
        Me.Profilo1.Location = New System.Drawing.Point(190, 38)
        Me.Profilo1.Name = "Profilo1"
        Me.Profilo1.Size = New System.Drawing.Size(320, 21)
        Me.Profilo1.TabIndex = 103
        '
        'Prestazione1
        '
        Me.Prestazione1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione1.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione1.ConsentiZero = True
        Me.Prestazione1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione1.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione1.MantieniColore = False
        Me.Prestazione1.Multiline = True
        Me.Prestazione1.Name = "Prestazione1"
        Me.Prestazione1.NumeroCifreDecimali = 2
        Me.Prestazione1.SempreDecimali = False
        Me.Prestazione1.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione1.TabIndex = 113
        Me.Prestazione1.Text = "0,00"
        Me.Prestazione1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione1.Valore = 1.0R
        Me.Prestazione1.ValoreMassimo = 1.0R
        Me.Prestazione1.ValoreMinimo = 0R
        '
        'Importo1
        '
        Me.Importo1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo1.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo1.ConsentiZero = True
        Me.Importo1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo1.Location = New System.Drawing.Point(510, 59)
        Me.Importo1.MantieniColore = False
        Me.Importo1.Multiline = True
        Me.Importo1.Name = "Importo1"
        Me.Importo1.NumeroCifreDecimali = 2
        Me.Importo1.SempreDecimali = False
        Me.Importo1.Size = New System.Drawing.Size(130, 22)
        Me.Importo1.TabIndex = 115
        Me.Importo1.Text = "0,00"
        Me.Importo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo1.Valore = 0.0R
        Me.Importo1.ValoreMassimo = 100000000000000.0R
        Me.Importo1.ValoreMinimo = 0R
        '
        'lbImporto1
        '
        Me.lbImporto1.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto1.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto1.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto1.Name = "lbImporto1"
        Me.lbImporto1.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto1.TabIndex = 114
        Me.lbImporto1.Text = "Importo complessivo Euro"
        Me.lbImporto1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione1
        '
        Me.lbPrestazione1.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione1.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione1.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione1.Name = "lbPrestazione1"
        Me.lbPrestazione1.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione1.TabIndex = 104
        Me.lbPrestazione1.Text = "Prestazione"
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
    End Sub
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents cmdESCI As System.Windows.Forms.Button
    Friend WithEvents tbCalcoloRipartizione As System.Windows.Forms.TabControl
    Friend WithEvents tpCalcolo As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents gbImporto As System.Windows.Forms.GroupBox
    Friend WithEvents lbImportoLavori As System.Windows.Forms.Label
    Friend WithEvents cdImportoLavori As BoxNumerico.BoxNumerico
    Friend WithEvents gbComplessita As System.Windows.Forms.GroupBox
    Friend WithEvents Complessita4 As Opzione.opzione
    Friend WithEvents Complessita3 As Opzione.opzione
    Friend WithEvents Complessita2 As Opzione.opzione
    Friend WithEvents Complessita1 As Opzione.opzione
    Friend WithEvents gbIncentivo As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cdImportoRipartito As BoxNumerico.BoxNumerico
    Friend WithEvents lbIMPORTOINCENTIVO As System.Windows.Forms.Label
    Friend WithEvents cdPercentualeIncentivo As BoxNumerico.BoxNumerico
    Friend WithEvents lblPercentuale As System.Windows.Forms.Label
    Friend WithEvents lbPERCENTUALEINCENTIVO As System.Windows.Forms.Label
    Friend WithEvents cdImportoIncentivo As BoxNumerico.BoxNumerico
    Friend WithEvents tpTecnici As System.Windows.Forms.TabPage
    Friend WithEvents cmdHELP1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents gbTecnico1 As System.Windows.Forms.GroupBox
    Friend WithEvents btNome1 As System.Windows.Forms.ComboBox
    Friend WithEvents gbFasi1 As System.Windows.Forms.GroupBox
    Friend WithEvents FaseE1 As Scelta.Scelta
    Friend WithEvents FaseD1 As Scelta.Scelta
    Friend WithEvents FaseC1 As Scelta.Scelta
    Friend WithEvents FaseB1 As Scelta.Scelta
    Friend WithEvents lbNome1 As System.Windows.Forms.Label
    Friend WithEvents lbProfilo1 As System.Windows.Forms.Label
    Friend WithEvents Profilo1 As System.Windows.Forms.ComboBox
    Friend WithEvents Prestazione1 As BoxNumerico.BoxNumerico
    Friend WithEvents Importo1 As BoxNumerico.BoxNumerico
    Friend WithEvents lbImporto1 As System.Windows.Forms.Label
    Friend WithEvents lbPrestazione1 As System.Windows.Forms.Label
    Friend WithEvents gbTecnico2 As System.Windows.Forms.GroupBox
    Friend WithEvents btNome2 As System.Windows.Forms.ComboBox
    Friend WithEvents gbFasi2 As System.Windows.Forms.GroupBox
    Friend WithEvents FaseE2 As Scelta.Scelta
    Friend WithEvents FaseD2 As Scelta.Scelta
    Friend WithEvents FaseC2 As Scelta.Scelta
    Friend WithEvents FaseB2 As Scelta.Scelta
    Friend WithEvents lbNome2 As System.Windows.Forms.Label
    Friend WithEvents lbProfilo2 As System.Windows.Forms.Label
    Friend WithEvents Profilo2 As System.Windows.Forms.ComboBox
    Friend WithEvents Prestazione2 As BoxNumerico.BoxNumerico
    Friend WithEvents Importo2 As BoxNumerico.BoxNumerico
    Friend WithEvents lbImporto2 As System.Windows.Forms.Label
    Friend WithEvents lbPrestazione2 As System.Windows.Forms.Label
    Friend WithEvents gbTecnico3 As System.Windows.Forms.GroupBox
    Friend WithEvents btNome3 As System.Windows.Forms.ComboBox
    Friend WithEvents gbFasi3 As System.Windows.Forms.GroupBox
    Friend WithEvents FaseE3 As Scelta.Scelta
    Friend WithEvents FaseD3 As Scelta.Scelta
    Friend WithEvents FaseC3 As Scelta.Scelta
    Friend WithEvents FaseB3 As Scelta.Scelta
    Friend WithEvents lbNome3 As System.Windows.Forms.Label
    Friend WithEvents lbProfilo3 As System.Windows.Forms.Label
    Friend WithEvents Profilo3 As System.Windows.Forms.ComboBox
    Friend WithEvents Prestazione3 As BoxNumerico.BoxNumerico
    Friend WithEvents Importo3 As BoxNumerico.BoxNumerico
    Friend WithEvents lbImporto3 As System.Windows.Forms.Label
    Friend WithEvents lbPrestazione3 As System.Windows.Forms.Label
    Friend WithEvents gbTecnico4 As System.Windows.Forms.GroupBox
    Friend WithEvents btNome4 As System.Windows.Forms.ComboBox
    Friend WithEvents gbFasi4 As System.Windows.Forms.GroupBox
    Friend WithEvents FaseE4 As Scelta.Scelta
    Friend WithEvents FaseD4 As Scelta.Scelta
    Friend WithEvents FaseC4 As Scelta.Scelta
    Friend WithEvents FaseB4 As Scelta.Scelta
    Friend WithEvents lbNome4 As System.Windows.Forms.Label
    Friend WithEvents lbProfilo4 As System.Windows.Forms.Label
    Friend WithEvents Profilo4 As System.Windows.Forms.ComboBox
    Friend WithEvents Prestazione4 As BoxNumerico.BoxNumerico
    Friend WithEvents Importo4 As BoxNumerico.BoxNumerico
    Friend WithEvents lbImporto4 As System.Windows.Forms.Label
    Friend WithEvents lbPrestazione4 As System.Windows.Forms.Label
    Friend WithEvents gbTecnico5 As System.Windows.Forms.GroupBox
    Friend WithEvents btNome5 As System.Windows.Forms.ComboBox
    Friend WithEvents gbFasi5 As System.Windows.Forms.GroupBox
    Friend WithEvents FaseE5 As Scelta.Scelta
    Friend WithEvents FaseD5 As Scelta.Scelta
    Friend WithEvents FaseC5 As Scelta.Scelta
    Friend WithEvents faseB5 As Scelta.Scelta
    Friend WithEvents lbPrestazione5 As System.Windows.Forms.Label
    Friend WithEvents lbNome5 As System.Windows.Forms.Label
    Friend WithEvents lbProfilo5 As System.Windows.Forms.Label
    Friend WithEvents Profilo5 As System.Windows.Forms.ComboBox
    Friend WithEvents Prestazione5 As BoxNumerico.BoxNumerico
    Friend WithEvents Importo5 As BoxNumerico.BoxNumerico
    Friend WithEvents lbImporto5 As System.Windows.Forms.Label
    Friend WithEvents gbTecnico6 As System.Windows.Forms.GroupBox
    Friend WithEvents btNome6 As System.Windows.Forms.ComboBox
    Friend WithEvents gbFasi6 As System.Windows.Forms.GroupBox
    Friend WithEvents FaseE6 As Scelta.Scelta
    Friend WithEvents FaseD6 As Scelta.Scelta
    Friend WithEvents FaseC6 As Scelta.Scelta
    Friend WithEvents faseB6 As Scelta.Scelta
    Friend WithEvents lbNome6 As System.Windows.Forms.Label
    Friend WithEvents lbProfilo6 As System.Windows.Forms.Label
    Friend WithEvents Profilo6 As System.Windows.Forms.ComboBox
    Friend WithEvents Prestazione6 As BoxNumerico.BoxNumerico
    Friend WithEvents Importo6 As BoxNumerico.BoxNumerico
    Friend WithEvents lbImporto6 As System.Windows.Forms.Label
    Friend WithEvents lbPrestazione6 As System.Windows.Forms.Label
    Friend WithEvents gbTecnico7 As System.Windows.Forms.GroupBox
    Friend WithEvents btNome7 As System.Windows.Forms.ComboBox
    Friend WithEvents gbFasi7 As System.Windows.Forms.GroupBox
    Friend WithEvents FaseE7 As Scelta.Scelta
    Friend WithEvents FaseD7 As Scelta.Scelta
    Friend WithEvents Fasec7 As Scelta.Scelta
    Friend WithEvents FaseB7 As Scelta.Scelta
    Friend WithEvents lbNome7 As System.Windows.Forms.Label
    Friend WithEvents lbProfilo7 As System.Windows.Forms.Label
    Friend WithEvents Profilo7 As System.Windows.Forms.ComboBox
    Friend WithEvents Prestazione7 As BoxNumerico.BoxNumerico
    Friend WithEvents Importo7 As BoxNumerico.BoxNumerico
    Friend WithEvents lbImporto7 As System.Windows.Forms.Label
    Friend WithEvents lbPrestazione7 As System.Windows.Forms.Label
    Friend WithEvents gbTecnico8 As System.Windows.Forms.GroupBox
    Friend WithEvents btNome8 As System.Windows.Forms.ComboBox
    Friend WithEvents gbFasi8 As System.Windows.Forms.GroupBox
    Friend WithEvents FaseE8 As Scelta.Scelta
    Friend WithEvents FaseD8 As Scelta.Scelta
    Friend WithEvents FaseC8 As Scelta.Scelta
    Friend WithEvents faseB8 As Scelta.Scelta
    Friend WithEvents lbNome8 As System.Windows.Forms.Label
    Friend WithEvents lbProfilo8 As System.Windows.Forms.Label
    Friend WithEvents Profilo8 As System.Windows.Forms.ComboBox
    Friend WithEvents Prestazione8 As BoxNumerico.BoxNumerico
    Friend WithEvents Importo8 As BoxNumerico.BoxNumerico
    Friend WithEvents lbImporto8 As System.Windows.Forms.Label
    Friend WithEvents lbPrestazione8 As System.Windows.Forms.Label
    Friend WithEvents gbTecnico9 As System.Windows.Forms.GroupBox
    Friend WithEvents btNome9 As System.Windows.Forms.ComboBox
    Friend WithEvents gbFasi9 As System.Windows.Forms.GroupBox
    Friend WithEvents FaseE9 As Scelta.Scelta
    Friend WithEvents FaseD9 As Scelta.Scelta
    Friend WithEvents FaseC9 As Scelta.Scelta
    Friend WithEvents FaseB9 As Scelta.Scelta
    Friend WithEvents lbNome9 As System.Windows.Forms.Label
    Friend WithEvents lbProfilo9 As System.Windows.Forms.Label
    Friend WithEvents Profilo9 As System.Windows.Forms.ComboBox
    Friend WithEvents Prestazione9 As BoxNumerico.BoxNumerico
    Friend WithEvents Importo9 As BoxNumerico.BoxNumerico
    Friend WithEvents lbImporto9 As System.Windows.Forms.Label
    Friend WithEvents lbPrestazione9 As System.Windows.Forms.Label
    Friend WithEvents tpRipartizione As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents fraFASE6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents nTecnici6 As BoxNumerico.BoxNumerico
    Friend WithEvents lblNumeroTecnici As System.Windows.Forms.Label
    Friend WithEvents fraFASE5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SegnalaNoCollaudo As Scelta.Scelta
    Friend WithEvents nTecnici5 As BoxNumerico.BoxNumerico
    Friend WithEvents fraFASE4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents nTecnici4 As BoxNumerico.BoxNumerico
    Friend WithEvents fraFASE3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SegnalaNoPianoSicurezza As Scelta.Scelta
    Friend WithEvents nTecnici3 As BoxNumerico.BoxNumerico
    Friend WithEvents fraFASE2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nTecnici2 As BoxNumerico.BoxNumerico
    Friend WithEvents fraFASE1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NomeRUP As System.Windows.Forms.ComboBox
    Friend WithEvents lblNomeRUP As System.Windows.Forms.Label
    Friend WithEvents nTecnici1 As BoxNumerico.BoxNumerico
    Friend WithEvents cmdCALCOLA As System.Windows.Forms.Button
    Friend WithEvents cmdRIPARTISCI As System.Windows.Forms.Button
End Class
