Partial Public NotInheritable Class PIA_6_2_Art18
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.lbPrestazione8.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione8.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione8.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione8.Name = "lbPrestazione8"
        Me.lbPrestazione8.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione8.TabIndex = 104
        Me.lbPrestazione8.Text = "Totale Prestazioni"
        Me.lbPrestazione8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTecnico9
        '
        Me.gbTecnico9.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico9.Controls.Add(Me.btNome9)
        Me.gbTecnico9.Controls.Add(Me.gbFasi9)
        Me.gbTecnico9.Controls.Add(Me.lbNome9)
        Me.gbTecnico9.Controls.Add(Me.lbProfilo9)
        Me.gbTecnico9.Controls.Add(Me.Profilo9)
        Me.gbTecnico9.Controls.Add(Me.Prestazione9)
        Me.gbTecnico9.Controls.Add(Me.Importo9)
        Me.gbTecnico9.Controls.Add(Me.lbImporto9)
        Me.gbTecnico9.Controls.Add(Me.lbPrestazione9)
        Me.gbTecnico9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico9.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico9.Location = New System.Drawing.Point(8, 1128)
        Me.gbTecnico9.Name = "gbTecnico9"
        Me.gbTecnico9.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico9.TabIndex = 134
        Me.gbTecnico9.TabStop = False
        Me.gbTecnico9.Text = "INCARICATO N°9"
        '
        'btNome9
        '
        Me.btNome9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome9.Location = New System.Drawing.Point(190, 16)
        Me.btNome9.Name = "btNome9"
        Me.btNome9.Size = New System.Drawing.Size(450, 22)
        Me.btNome9.TabIndex = 130
        '
        'gbFasi9
        '
        Me.gbFasi9.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi9.Controls.Add(Me.FaseE9)
        Me.gbFasi9.Controls.Add(Me.FaseD9)
        Me.gbFasi9.Controls.Add(Me.FaseC9)
        Me.gbFasi9.Controls.Add(Me.FaseB9)
        Me.gbFasi9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi9.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi9.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi9.Name = "gbFasi9"
        Me.gbFasi9.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi9.TabIndex = 129
        Me.gbFasi9.TabStop = False
        Me.gbFasi9.Text = "FASI SPECIALISTA (Sole per attività fuori Amministrazione)"
        '
        'FaseE9
        '
        Me.FaseE9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE9.ForeColor = System.Drawing.Color.Blue
        Me.FaseE9.Location = New System.Drawing.Point(468, 20)
        Me.FaseE9.MantieniAltezza = False
        Me.FaseE9.Name = "FaseE9"
        Me.FaseE9.Size = New System.Drawing.Size(150, 18)
        Me.FaseE9.TabIndex = 3
        Me.FaseE9.Text = "Fase E (10%)"
        '
        'FaseD9
        '
        Me.FaseD9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD9.ForeColor = System.Drawing.Color.Blue
        Me.FaseD9.Location = New System.Drawing.Point(312, 20)
        Me.FaseD9.MantieniAltezza = False
        Me.FaseD9.Name = "FaseD9"
        Me.FaseD9.Size = New System.Drawing.Size(150, 18)
        Me.FaseD9.TabIndex = 2
        Me.FaseD9.Text = "Fase D (40%)"
        '
        'FaseC9
        '
        Me.FaseC9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC9.ForeColor = System.Drawing.Color.Blue
        Me.FaseC9.Location = New System.Drawing.Point(156, 20)
        Me.FaseC9.MantieniAltezza = False
        Me.FaseC9.Name = "FaseC9"
        Me.FaseC9.Size = New System.Drawing.Size(150, 18)
        Me.FaseC9.TabIndex = 1
        Me.FaseC9.Text = "Fase C (20%)"
        '
        'FaseB9
        '
        Me.FaseB9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseB9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseB9.ForeColor = System.Drawing.Color.Blue
        Me.FaseB9.Location = New System.Drawing.Point(6, 20)
        Me.FaseB9.MantieniAltezza = False
        Me.FaseB9.Name = "FaseB9"
        Me.FaseB9.Size = New System.Drawing.Size(150, 18)
        Me.FaseB9.TabIndex = 0
        Me.FaseB9.Text = "Fase B (30%)"
        '
        'lbNome9
        '
        Me.lbNome9.BackColor = System.Drawing.Color.Transparent
        Me.lbNome9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome9.ForeColor = System.Drawing.Color.Brown
        Me.lbNome9.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome9.Location = New System.Drawing.Point(10, 15)
        Me.lbNome9.Name = "lbNome9"
        Me.lbNome9.Size = New System.Drawing.Size(180, 22)
        Me.lbNome9.TabIndex = 101
        Me.lbNome9.Text = "Nome e Cognome"
        Me.lbNome9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo9
        '
        Me.lbProfilo9.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo9.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo9.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo9.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo9.Name = "lbProfilo9"
        Me.lbProfilo9.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo9.TabIndex = 102
        Me.lbProfilo9.Text = "Profilo Professionale"
        Me.lbProfilo9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo9
        '
        Me.Profilo9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo9.ItemHeight = 13
        Me.Profilo9.Items.AddRange(New Object() {"?", "Archivio", "Topografia", "Navigazione aerea"})
        Me.Profilo9.Location = New System.Drawing.Point(190, 38)
        Me.Profilo9.Name = "Profilo9"
        Me.Profilo9.Size = New System.Drawing.Size(320, 21)
        Me.Profilo9.TabIndex = 103
        '
        'Prestazione9
        '
        Me.Prestazione9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione9.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione9.ConsentiZero = True
        Me.Prestazione9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione9.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione9.MantieniColore = False
        Me.Prestazione9.Multiline = True
        Me.Prestazione9.Name = "Prestazione9"
        Me.Prestazione9.NumeroCifreDecimali = 2
        Me.Prestazione9.SempreDecimali = False
        Me.Prestazione9.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione9.TabIndex = 113
        Me.Prestazione9.Text = "0"
        Me.Prestazione9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione9.Valore = 1.0R
        Me.Prestazione9.ValoreMassimo = 1.0R
        Me.Prestazione9.ValoreMinimo = 0.0R
        '
        'Importo9
        '
        Me.Importo9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo9.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo9.ConsentiZero = True
        Me.Importo9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo9.Location = New System.Drawing.Point(510, 59)
        Me.Importo9.MantieniColore = False
        Me.Importo9.Multiline = True
        Me.Importo9.Name = "Importo9"
        Me.Importo9.NumeroCifreDecimali = 2
        Me.Importo9.SempreDecimali = False
        Me.Importo9.Size = New System.Drawing.Size(130, 22)
        Me.Importo9.TabIndex = 115
        Me.Importo9.Text = "0,00"
        Me.Importo9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo9.Valore = 0.0R
        Me.Importo9.ValoreMassimo = 1.0E+14R
        Me.Importo9.ValoreMinimo = 0.0R
        '
        'lbImporto9
        '
        Me.lbImporto9.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto9.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto9.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto9.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto9.Name = "lbImporto9"
        Me.lbImporto9.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto9.TabIndex = 114
        Me.lbImporto9.Text = "Totale Importo Incentivo"
        Me.lbImporto9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione9
        '
        Me.lbPrestazione9.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione9.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione9.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione9.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione9.Name = "lbPrestazione9"
        Me.lbPrestazione9.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione9.TabIndex = 104
        Me.lbPrestazione9.Text = "Totale Prestazioni"
        Me.lbPrestazione9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tpRipartizione
        '
        Me.tpRipartizione.BackColor = System.Drawing.Color.AliceBlue
        Me.tpRipartizione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpRipartizione.Controls.Add(Me.Label1)
        Me.tpRipartizione.Controls.Add(Me.fraFASE6)
        Me.tpRipartizione.Controls.Add(Me.fraFASE5)
        Me.tpRipartizione.Controls.Add(Me.fraFASE4)
        Me.tpRipartizione.Controls.Add(Me.fraFASE3)
        Me.tpRipartizione.Controls.Add(Me.fraFASE2)
        Me.tpRipartizione.Controls.Add(Me.fraFASE1)
        Me.tpRipartizione.ForeColor = System.Drawing.Color.Blue
        Me.tpRipartizione.Location = New System.Drawing.Point(4, 25)
        Me.tpRipartizione.Name = "tpRipartizione"
        Me.tpRipartizione.Size = New System.Drawing.Size(704, 511)
        Me.tpRipartizione.TabIndex = 1
        Me.tpRipartizione.Text = "RIPARTIZIONE (Sm.8 – Sm.9 – Sm.10)"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(700, 72)
        Me.Label1.TabIndex = 36
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fraFASE6
        '
        Me.fraFASE6.BackColor = System.Drawing.Color.Transparent
        Me.fraFASE6.Controls.Add(Me.Label7)
        Me.fraFASE6.Controls.Add(Me.nTecnici6)
        Me.fraFASE6.Controls.Add(Me.lblNumeroTecnici)
        Me.fraFASE6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFASE6.ForeColor = System.Drawing.Color.Maroon
        Me.fraFASE6.Location = New System.Drawing.Point(16, 432)
        Me.fraFASE6.Name = "fraFASE6"
        Me.fraFASE6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFASE6.Size = New System.Drawing.Size(660, 60)
        Me.fraFASE6.TabIndex = 31
        Me.fraFASE6.TabStop = False
        Me.fraFASE6.Text = "FASE 6 - Importo Rimanente"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(590, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 14)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "Tecnici"
        '
        'nTecnici6
        '
        Me.nTecnici6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nTecnici6.ColoreFocus = System.Drawing.Color.Ivory
        Me.nTecnici6.ConsentiZero = True
        Me.nTecnici6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nTecnici6.Location = New System.Drawing.Point(600, 28)
        Me.nTecnici6.MantieniColore = False
        Me.nTecnici6.Multiline = True
        Me.nTecnici6.Name = "nTecnici6"
        Me.nTecnici6.NumeroCifreDecimali = 0
        Me.nTecnici6.SempreDecimali = False
        Me.nTecnici6.Size = New System.Drawing.Size(30, 23)
        Me.nTecnici6.TabIndex = 48
        Me.nTecnici6.Text = "0"
        Me.nTecnici6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nTecnici6.Valore = 0.0R
        Me.nTecnici6.ValoreMassimo = 30.0R
        Me.nTecnici6.ValoreMinimo = 0.0R
        '
        'lblNumeroTecnici
        '
        Me.lblNumeroTecnici.BackColor = System.Drawing.Color.Transparent
        Me.lblNumeroTecnici.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNumeroTecnici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroTecnici.ForeColor = System.Drawing.Color.Blue
        Me.lblNumeroTecnici.Location = New System.Drawing.Point(408, 28)
        Me.lblNumeroTecnici.Name = "lblNumeroTecnici"
        Me.lblNumeroTecnici.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNumeroTecnici.Size = New System.Drawing.Size(192, 23)
        Me.lblNumeroTecnici.TabIndex = 33
        Me.lblNumeroTecnici.Text = "Collaudato e mancante verif.conform."
        Me.lblNumeroTecnici.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraFASE5
        '
        Me.fraFASE5.BackColor = System.Drawing.Color.Transparent
        Me.fraFASE5.Controls.Add(Me.Label6)
        Me.fraFASE5.Controls.Add(Me.SegnalaNoCollaudo)
        Me.fraFASE5.Controls.Add(Me.nTecnici5)
        Me.fraFASE5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFASE5.ForeColor = System.Drawing.Color.Maroon
        Me.fraFASE5.Location = New System.Drawing.Point(16, 368)
        Me.fraFASE5.Name = "fraFASE5"
        Me.fraFASE5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFASE5.Size = New System.Drawing.Size(660, 60)
        Me.fraFASE5.TabIndex = 27
        Me.fraFASE5.TabStop = False
        Me.fraFASE5.Text = "FASE 5 - Consegna, Collaudo e adempimenti conformita'"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(590, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 14)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Tecnici"
        '
        'SegnalaNoCollaudo
        '
        Me.SegnalaNoCollaudo.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.SegnalaNoCollaudo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SegnalaNoCollaudo.ForeColor = System.Drawing.Color.Blue
        Me.SegnalaNoCollaudo.Location = New System.Drawing.Point(48, 16)
        Me.SegnalaNoCollaudo.MantieniAltezza = False
        Me.SegnalaNoCollaudo.Name = "SegnalaNoCollaudo"
        Me.SegnalaNoCollaudo.Size = New System.Drawing.Size(536, 32)
        Me.SegnalaNoCollaudo.TabIndex = 47
        Me.SegnalaNoCollaudo.Text = "Segnala il collaudatore, i documenti di consegna e i documenti di conformita'"
        '
        'nTecnici5
        '
        Me.nTecnici5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.nTecnici5.ColoreFocus = System.Drawing.Color.Ivory
        Me.nTecnici5.ConsentiZero = True
        Me.nTecnici5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nTecnici5.Location = New System.Drawing.Point(600, 24)
        Me.nTecnici5.MantieniColore = False
        Me.nTecnici5.Multiline = True
        Me.nTecnici5.Name = "nTecnici5"
        Me.nTecnici5.NumeroCifreDecimali = 0
        Me.nTecnici5.ReadOnly = True
        Me.nTecnici5.SempreDecimali = False
        Me.nTecnici5.Size = New System.Drawing.Size(30, 23)
        Me.nTecnici5.TabIndex = 46
        Me.nTecnici5.Text = "0"
        Me.nTecnici5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nTecnici5.Valore = 0.0R
        Me.nTecnici5.ValoreMassimo = 100.0R
        Me.nTecnici5.ValoreMinimo = 0.0R
        '
        'fraFASE4
        '
        Me.fraFASE4.BackColor = System.Drawing.Color.Transparent
        Me.fraFASE4.Controls.Add(Me.Label5)
        Me.fraFASE4.Controls.Add(Me.nTecnici4)
        Me.fraFASE4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fraFASE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFASE4.ForeColor = System.Drawing.Color.Maroon
        Me.fraFASE4.Location = New System.Drawing.Point(16, 296)
        Me.fraFASE4.Name = "fraFASE4"
        Me.fraFASE4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFASE4.Size = New System.Drawing.Size(660, 60)
        Me.fraFASE4.TabIndex = 24
        Me.fraFASE4.TabStop = False
        Me.fraFASE4.Text = "FASE 4 - Realizzazione Piano di Manutenzione e Codice di Condotta"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(590, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 14)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Tecnici"
        '
        'nTecnici4
        '
        Me.nTecnici4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.nTecnici4.ColoreFocus = System.Drawing.Color.Ivory
        Me.nTecnici4.ConsentiZero = True
        Me.nTecnici4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nTecnici4.Location = New System.Drawing.Point(600, 24)
        Me.nTecnici4.MantieniColore = False
        Me.nTecnici4.Multiline = True
        Me.nTecnici4.Name = "nTecnici4"
        Me.nTecnici4.NumeroCifreDecimali = 0
        Me.nTecnici4.ReadOnly = True
        Me.nTecnici4.SempreDecimali = False
        Me.nTecnici4.Size = New System.Drawing.Size(30, 23)
        Me.nTecnici4.TabIndex = 44
        Me.nTecnici4.Text = "0"
        Me.nTecnici4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nTecnici4.Valore = 0.0R
        Me.nTecnici4.ValoreMassimo = 100.0R
        Me.nTecnici4.ValoreMinimo = 0.0R
        '
        'fraFASE3
        '
        Me.fraFASE3.BackColor = System.Drawing.Color.AliceBlue
        Me.fraFASE3.Controls.Add(Me.Label4)
        Me.fraFASE3.Controls.Add(Me.SegnalaNoPianoSicurezza)
        Me.fraFASE3.Controls.Add(Me.nTecnici3)
        Me.fraFASE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFASE3.ForeColor = System.Drawing.Color.Maroon
        Me.fraFASE3.Location = New System.Drawing.Point(16, 224)
        Me.fraFASE3.Name = "fraFASE3"
        Me.fraFASE3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFASE3.Size = New System.Drawing.Size(660, 60)
        Me.fraFASE3.TabIndex = 20
        Me.fraFASE3.TabStop = False
        Me.fraFASE3.Text = "FASE 3 - Piano di Sicurezza"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(590, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 14)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Tecnici"
        '
        'SegnalaNoPianoSicurezza
        '
        Me.SegnalaNoPianoSicurezza.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.SegnalaNoPianoSicurezza.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SegnalaNoPianoSicurezza.ForeColor = System.Drawing.Color.Blue
        Me.SegnalaNoPianoSicurezza.Location = New System.Drawing.Point(48, 16)
        Me.SegnalaNoPianoSicurezza.MantieniAltezza = False
        Me.SegnalaNoPianoSicurezza.Name = "SegnalaNoPianoSicurezza"
        Me.SegnalaNoPianoSicurezza.Size = New System.Drawing.Size(528, 32)
        Me.SegnalaNoPianoSicurezza.TabIndex = 43
        Me.SegnalaNoPianoSicurezza.Text = "Segnala il Piano di Sicurezza: DVR, Piano di Prevenzione dai Rischi"
        '
        'nTecnici3
        '
        Me.nTecnici3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.nTecnici3.ColoreFocus = System.Drawing.Color.Ivory
        Me.nTecnici3.ConsentiZero = True
        Me.nTecnici3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nTecnici3.Location = New System.Drawing.Point(600, 24)
        Me.nTecnici3.MantieniColore = False
        Me.nTecnici3.Multiline = True
        Me.nTecnici3.Name = "nTecnici3"
        Me.nTecnici3.NumeroCifreDecimali = 0
        Me.nTecnici3.ReadOnly = True
        Me.nTecnici3.SempreDecimali = False
        Me.nTecnici3.Size = New System.Drawing.Size(30, 23)
        Me.nTecnici3.TabIndex = 42
        Me.nTecnici3.Text = "0"
        Me.nTecnici3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nTecnici3.Valore = 0.0R
        Me.nTecnici3.ValoreMassimo = 100.0R
        Me.nTecnici3.ValoreMinimo = 0.0R
        '
        'fraFASE2
        '
        Me.fraFASE2.BackColor = System.Drawing.Color.Transparent
        Me.fraFASE2.Controls.Add(Me.Label2)
        Me.fraFASE2.Controls.Add(Me.nTecnici2)
        Me.fraFASE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFASE2.ForeColor = System.Drawing.Color.Maroon
        Me.fraFASE2.Location = New System.Drawing.Point(16, 152)
        Me.fraFASE2.Name = "fraFASE2"
        Me.fraFASE2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFASE2.Size = New System.Drawing.Size(660, 60)
        Me.fraFASE2.TabIndex = 17
        Me.fraFASE2.TabStop = False
        Me.fraFASE2.Text = "FASE 2 -  Qualita' - Acquisti - Contratto"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(590, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 14)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Tecnici"
        '
        'nTecnici2
        '
        Me.nTecnici2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.nTecnici2.ColoreFocus = System.Drawing.Color.Ivory
        Me.nTecnici2.ConsentiZero = True
        Me.nTecnici2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nTecnici2.Location = New System.Drawing.Point(600, 24)
        Me.nTecnici2.MantieniColore = False
        Me.nTecnici2.Multiline = True
        Me.nTecnici2.Name = "nTecnici2"
        Me.nTecnici2.NumeroCifreDecimali = 0
        Me.nTecnici2.ReadOnly = True
        Me.nTecnici2.SempreDecimali = False
        Me.nTecnici2.Size = New System.Drawing.Size(30, 23)
        Me.nTecnici2.TabIndex = 40
        Me.nTecnici2.Text = "0"
        Me.nTecnici2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nTecnici2.Valore = 0.0R
        Me.nTecnici2.ValoreMassimo = 100.0R
        Me.nTecnici2.ValoreMinimo = 0.0R
        '
        'fraFASE1
        '
        Me.fraFASE1.BackColor = System.Drawing.Color.Transparent
        Me.fraFASE1.Controls.Add(Me.Label3)
        Me.fraFASE1.Controls.Add(Me.NomeRUP)
        Me.fraFASE1.Controls.Add(Me.lblNomeRUP)
        Me.fraFASE1.Controls.Add(Me.nTecnici1)
        Me.fraFASE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFASE1.ForeColor = System.Drawing.Color.Maroon
        Me.fraFASE1.Location = New System.Drawing.Point(16, 88)
        Me.fraFASE1.Name = "fraFASE1"
        Me.fraFASE1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFASE1.Size = New System.Drawing.Size(660, 60)
        Me.fraFASE1.TabIndex = 15
        Me.fraFASE1.TabStop = False
        Me.fraFASE1.Text = "FASE 1 - Scelta del RUP del Contraente"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(590, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 14)
        Me.Label3.TabIndex = 120
        Me.Label3.Text = "Tecnici"
        '
        'NomeRUP
        '
        Me.NomeRUP.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NomeRUP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomeRUP.Location = New System.Drawing.Point(88, 24)
        Me.NomeRUP.Name = "NomeRUP"
        Me.NomeRUP.Size = New System.Drawing.Size(504, 22)
        Me.NomeRUP.TabIndex = 119
        '
        'lblNomeRUP
        '
        Me.lblNomeRUP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomeRUP.Location = New System.Drawing.Point(16, 24)
        Me.lblNomeRUP.Name = "lblNomeRUP"
        Me.lblNomeRUP.Size = New System.Drawing.Size(64, 20)
        Me.lblNomeRUP.TabIndex = 41
        Me.lblNomeRUP.Text = "Cognome"
        Me.lblNomeRUP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nTecnici1
        '
        Me.nTecnici1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.nTecnici1.ColoreFocus = System.Drawing.Color.Ivory
        Me.nTecnici1.ConsentiZero = True
        Me.nTecnici1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nTecnici1.Location = New System.Drawing.Point(600, 24)
        Me.nTecnici1.MantieniColore = False
        Me.nTecnici1.Multiline = True
        Me.nTecnici1.Name = "nTecnici1"
        Me.nTecnici1.NumeroCifreDecimali = 0
        Me.nTecnici1.ReadOnly = True
        Me.nTecnici1.SempreDecimali = False
        Me.nTecnici1.Size = New System.Drawing.Size(30, 23)
        Me.nTecnici1.TabIndex = 38
        Me.nTecnici1.Text = "0"
        Me.nTecnici1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nTecnici1.Valore = 0.0R
        Me.nTecnici1.ValoreMassimo = 1.0R
        Me.nTecnici1.ValoreMinimo = 0.0R
        '
        'cmdCALCOLA
        '
        Me.cmdCALCOLA.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdCALCOLA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCALCOLA.ForeColor = System.Drawing.Color.DarkBlue
        Me.cmdCALCOLA.Location = New System.Drawing.Point(98, 562)
        Me.cmdCALCOLA.Name = "cmdCALCOLA"
        Me.cmdCALCOLA.Size = New System.Drawing.Size(140, 30)
        Me.cmdCALCOLA.TabIndex = 71
        Me.cmdCALCOLA.Text = "CALCOLA INCENTIVI"
        Me.cmdCALCOLA.UseVisualStyleBackColor = False
        '
        'cmdRIPARTISCI
        '
        Me.cmdRIPARTISCI.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdRIPARTISCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRIPARTISCI.ForeColor = System.Drawing.Color.Crimson
        Me.cmdRIPARTISCI.Location = New System.Drawing.Point(514, 562)
        Me.cmdRIPARTISCI.Name = "cmdRIPARTISCI"
        Me.cmdRIPARTISCI.Size = New System.Drawing.Size(140, 30)
        Me.cmdRIPARTISCI.TabIndex = 70
        Me.cmdRIPARTISCI.Text = "RIPARTISCI RISORSE"
        Me.cmdRIPARTISCI.UseVisualStyleBackColor = False
        '
        'PIA_6_2_Art18
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(740, 604)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdESCI)
        Me.Controls.Add(Me.tbCalcoloRipartizione)
        Me.Controls.Add(Me.cmdCALCOLA)
        Me.Controls.Add(Me.cmdRIPARTISCI)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_6_2_Art18"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CALCOLO e RIPARTIZIONE INCENTIVO"
        Me.tbCalcoloRipartizione.ResumeLayout(False)
        Me.tpCalcolo.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.gbImporto.ResumeLayout(False)
        Me.gbImporto.PerformLayout()
        Me.gbComplessita.ResumeLayout(False)
        Me.gbIncentivo.ResumeLayout(False)
        Me.gbIncentivo.PerformLayout()
        Me.tpTecnici.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.gbTecnico1.ResumeLayout(False)
        Me.gbTecnico1.PerformLayout()
        Me.gbFasi1.ResumeLayout(False)
        Me.gbTecnico2.ResumeLayout(False)
        Me.gbTecnico2.PerformLayout()
        Me.gbFasi2.ResumeLayout(False)
        Me.gbTecnico3.ResumeLayout(False)
        Me.gbTecnico3.PerformLayout()
        Me.gbFasi3.ResumeLayout(False)
        Me.gbTecnico4.ResumeLayout(False)
        Me.gbTecnico4.PerformLayout()
        Me.gbFasi4.ResumeLayout(False)
        Me.gbTecnico5.ResumeLayout(False)
        Me.gbTecnico5.PerformLayout()
        Me.gbFasi5.ResumeLayout(False)
        Me.gbTecnico6.ResumeLayout(False)
        Me.gbTecnico6.PerformLayout()
        Me.gbFasi6.ResumeLayout(False)
        Me.gbTecnico7.ResumeLayout(False)
        Me.gbTecnico7.PerformLayout()
        Me.gbFasi7.ResumeLayout(False)
        Me.gbTecnico8.ResumeLayout(False)
        Me.gbTecnico8.PerformLayout()
        Me.gbFasi8.ResumeLayout(False)
        Me.gbTecnico9.ResumeLayout(False)
        Me.gbTecnico9.PerformLayout()
        Me.gbFasi9.ResumeLayout(False)
        Me.tpRipartizione.ResumeLayout(False)
        Me.fraFASE6.ResumeLayout(False)
        Me.fraFASE6.PerformLayout()
        Me.fraFASE5.ResumeLayout(False)
        Me.fraFASE5.PerformLayout()
        Me.fraFASE4.ResumeLayout(False)
        Me.fraFASE4.PerformLayout()
        Me.fraFASE3.ResumeLayout(False)
        Me.fraFASE3.PerformLayout()
        Me.fraFASE2.ResumeLayout(False)
        Me.fraFASE2.PerformLayout()
        Me.fraFASE1.ResumeLayout(False)
        Me.fraFASE1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
