Partial Class PIA_6_2_Art18
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'lbPrestazione1
        '
        Me.lbPrestazione1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTecnico2
        '
        Me.gbTecnico2.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico2.Controls.Add(Me.btNome2)
        Me.gbTecnico2.Controls.Add(Me.gbFasi2)
        Me.gbTecnico2.Controls.Add(Me.lbNome2)
        Me.gbTecnico2.Controls.Add(Me.lbProfilo2)
        Me.gbTecnico2.Controls.Add(Me.Profilo2)
        Me.gbTecnico2.Controls.Add(Me.Prestazione2)
        Me.gbTecnico2.Controls.Add(Me.Importo2)
        Me.gbTecnico2.Controls.Add(Me.lbImporto2)
        Me.gbTecnico2.Controls.Add(Me.lbPrestazione2)
        Me.gbTecnico2.Font = New System.Drawing.Font(StringStore.Table.GetString(238286), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico2.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico2.Location = New System.Drawing.Point(8, 144)
        Me.gbTecnico2.Name = StringStore.Table.GetString(238302)
        Me.gbTecnico2.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico2.TabIndex = 136
        Me.gbTecnico2.TabStop = False
        Me.gbTecnico2.Text = StringStore.Table.GetString(238326)
        '
        'btNome2
        '
        Me.btNome2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome2.Font = New System.Drawing.Font(StringStore.Table.GetString(238348), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome2.Location = New System.Drawing.Point(190, 16)
        Me.btNome2.Name = StringStore.Table.GetString(238364)
        Me.btNome2.Size = New System.Drawing.Size(450, 22)
        Me.btNome2.TabIndex = 119
        '
        'gbFasi2
        '
        Me.gbFasi2.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi2.Controls.Add(Me.FaseE2)
        Me.gbFasi2.Controls.Add(Me.FaseD2)
        Me.gbFasi2.Controls.Add(Me.FaseC2)
        Me.gbFasi2.Controls.Add(Me.FaseB2)
        Me.gbFasi2.Font = New System.Drawing.Font(StringStore.Table.GetString(238382), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi2.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi2.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi2.Name = StringStore.Table.GetString(238398)
        Me.gbFasi2.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi2.TabIndex = 118
        Me.gbFasi2.TabStop = False
        Me.gbFasi2.Text = StringStore.Table.GetString(238416)
        '
        'FaseE2
        '
        Me.FaseE2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE2.Font = New System.Drawing.Font(StringStore.Table.GetString(238460), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE2.ForeColor = System.Drawing.Color.Blue
        Me.FaseE2.Location = New System.Drawing.Point(468, 20)
        Me.FaseE2.MantieniAltezza = False
        Me.FaseE2.Name = StringStore.Table.GetString(238476)
        Me.FaseE2.Size = New System.Drawing.Size(150, 18)
        Me.FaseE2.TabIndex = 3
        Me.FaseE2.Text = StringStore.Table.GetString(238492)
        '
        'FaseD2
        '
        Me.FaseD2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD2.Font = New System.Drawing.Font(StringStore.Table.GetString(238520), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD2.ForeColor = System.Drawing.Color.Blue
        Me.FaseD2.Location = New System.Drawing.Point(312, 20)
        Me.FaseD2.MantieniAltezza = False
        Me.FaseD2.Name = StringStore.Table.GetString(238536)
        Me.FaseD2.Size = New System.Drawing.Size(150, 18)
        Me.FaseD2.TabIndex = 2
        Me.FaseD2.Text = StringStore.Table.GetString(238552)
        '
        'FaseC2
        '
        Me.FaseC2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC2.Font = New System.Drawing.Font(StringStore.Table.GetString(238596), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC2.ForeColor = System.Drawing.Color.Blue
        Me.FaseC2.Location = New System.Drawing.Point(156, 20)
        Me.FaseC2.MantieniAltezza = False
        Me.FaseC2.Name = StringStore.Table.GetString(238612)
        Me.FaseC2.Size = New System.Drawing.Size(150, 18)
        Me.FaseC2.TabIndex = 1
        Me.FaseC2.Text = StringStore.Table.GetString(238628)
        '
        'FaseB2
        '
        Me.FaseB2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseB2.Font = New System.Drawing.Font(StringStore.Table.GetString(238670), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseB2.ForeColor = System.Drawing.Color.Blue
        Me.FaseB2.Location = New System.Drawing.Point(6, 20)
        Me.FaseB2.MantieniAltezza = False
        Me.FaseB2.Name = StringStore.Table.GetString(238686)
        Me.FaseB2.Size = New System.Drawing.Size(150, 18)
        Me.FaseB2.TabIndex = 0
        Me.FaseB2.Text = StringStore.Table.GetString(238702)
        '
        'lbNome2
        '
        Me.lbNome2.BackColor = System.Drawing.Color.Transparent
        Me.lbNome2.Font = New System.Drawing.Font(StringStore.Table.GetString(238740), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome2.ForeColor = System.Drawing.Color.Brown
        Me.lbNome2.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome2.Location = New System.Drawing.Point(10, 15)
        Me.lbNome2.Name = StringStore.Table.GetString(238756)
        Me.lbNome2.Size = New System.Drawing.Size(180, 22)
        Me.lbNome2.TabIndex = 101
        Me.lbNome2.Text = StringStore.Table.GetString(238774)
        Me.lbNome2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo2
        '
        Me.lbProfilo2.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo2.Font = New System.Drawing.Font(StringStore.Table.GetString(238786), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo2.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo2.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo2.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo2.Name = StringStore.Table.GetString(238802)
        Me.lbProfilo2.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo2.TabIndex = 102
        Me.lbProfilo2.Text = StringStore.Table.GetString(238826)
        Me.lbProfilo2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo2
        '
        Me.Profilo2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo2.Font = New System.Drawing.Font(StringStore.Table.GetString(238872), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo2.ItemHeight = 13
        Me.Profilo2.Items.AddRange(New Object() {StringStore.Table.GetString(238888), StringStore.Table.GetString(238992), StringStore.Table.GetString(239050), StringStore.Table.GetString(239120)})
        Me.Profilo2.Location = New System.Drawing.Point(190, 38)
        Me.Profilo2.Name = StringStore.Table.GetString(239176)
        Me.Profilo2.Size = New System.Drawing.Size(320, 21)
        Me.Profilo2.TabIndex = 103
        '
        'Prestazione2
        '
        Me.Prestazione2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione2.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione2.ConsentiZero = True
        Me.Prestazione2.Font = New System.Drawing.Font(StringStore.Table.GetString(239196), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione2.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione2.MantieniColore = False
        Me.Prestazione2.Multiline = True
        Me.Prestazione2.Name = StringStore.Table.GetString(239212)
        Me.Prestazione2.NumeroCifreDecimali = 2
        Me.Prestazione2.SempreDecimali = False
        Me.Prestazione2.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione2.TabIndex = 113
        Me.Prestazione2.Text = StringStore.Table.GetString(239240)
        Me.Prestazione2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione2.Valore = 1.0R
        Me.Prestazione2.ValoreMassimo = 1.0R
        Me.Prestazione2.ValoreMinimo = 0.0R
        '
        'Importo2
        '
        Me.Importo2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo2.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo2.ConsentiZero = True
        Me.Importo2.Font = New System.Drawing.Font(StringStore.Table.GetString(239252), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo2.Location = New System.Drawing.Point(510, 59)
        Me.Importo2.MantieniColore = False
        Me.Importo2.Multiline = True
        Me.Importo2.Name = StringStore.Table.GetString(239268)
        Me.Importo2.NumeroCifreDecimali = 2
        Me.Importo2.SempreDecimali = False
        Me.Importo2.Size = New System.Drawing.Size(130, 22)
        Me.Importo2.TabIndex = 115
        Me.Importo2.Text = StringStore.Table.GetString(239288)
        Me.Importo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo2.Valore = 0.0R
        Me.Importo2.ValoreMassimo = 100000000000000.0R
        Me.Importo2.ValoreMinimo = 0.0R
        '
        'lbImporto2
        '
        Me.lbImporto2.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto2.Font = New System.Drawing.Font(StringStore.Table.GetString(239300), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto2.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto2.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto2.Location = New System.Drawing.Point(320, 62)
        Me.lbImporto2.Name = StringStore.Table.GetString(239316)
        Me.lbImporto2.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto2.TabIndex = 114
        Me.lbImporto2.Text = StringStore.Table.GetString(239340)
        Me.lbImporto2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione2
        '
        Me.lbPrestazione2.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione2.Font = New System.Drawing.Font(StringStore.Table.GetString(239394), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione2.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione2.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione2.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione2.Name = StringStore.Table.GetString(239410)
        Me.lbPrestazione2.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione2.TabIndex = 104
        Me.lbPrestazione2.Text = StringStore.Table.GetString(239442)
        Me.lbPrestazione2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTecnico3
        '
        Me.gbTecnico3.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico3.Controls.Add(Me.btNome3)
        Me.gbTecnico3.Controls.Add(Me.gbFasi3)
        Me.gbTecnico3.Controls.Add(Me.lbNome3)
        Me.gbTecnico3.Controls.Add(Me.lbProfilo3)
        Me.gbTecnico3.Controls.Add(Me.Profilo3)
        Me.gbTecnico3.Controls.Add(Me.Prestazione3)
        Me.gbTecnico3.Controls.Add(Me.Importo3)
        Me.gbTecnico3.Controls.Add(Me.lbImporto3)
        Me.gbTecnico3.Controls.Add(Me.lbPrestazione3)
        Me.gbTecnico3.Font = New System.Drawing.Font(StringStore.Table.GetString(239474), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico3.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico3.Location = New System.Drawing.Point(8, 280)
        Me.gbTecnico3.Name = StringStore.Table.GetString(239490)
        Me.gbTecnico3.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico3.TabIndex = 137
        Me.gbTecnico3.TabStop = False
        Me.gbTecnico3.Text = StringStore.Table.GetString(239514)
        '
        'btNome3
        '
        Me.btNome3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome3.Font = New System.Drawing.Font(StringStore.Table.GetString(239536), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome3.Location = New System.Drawing.Point(190, 16)
        Me.btNome3.Name = StringStore.Table.GetString(239552)
        Me.btNome3.Size = New System.Drawing.Size(450, 22)
        Me.btNome3.TabIndex = 120
        '
        'gbFasi3
        '
        Me.gbFasi3.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi3.Controls.Add(Me.FaseE3)
        Me.gbFasi3.Controls.Add(Me.FaseD3)
        Me.gbFasi3.Controls.Add(Me.FaseC3)
        Me.gbFasi3.Controls.Add(Me.FaseB3)
        Me.gbFasi3.Font = New System.Drawing.Font(StringStore.Table.GetString(239570), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi3.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi3.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi3.Name = StringStore.Table.GetString(239586)
        Me.gbFasi3.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi3.TabIndex = 119
        Me.gbFasi3.TabStop = False
        Me.gbFasi3.Text = StringStore.Table.GetString(239604)
        '
        'FaseE3
        '
        Me.FaseE3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE3.Font = New System.Drawing.Font(StringStore.Table.GetString(239648), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE3.ForeColor = System.Drawing.Color.Blue
        Me.FaseE3.Location = New System.Drawing.Point(468, 20)
        Me.FaseE3.MantieniAltezza = False
        Me.FaseE3.Name = StringStore.Table.GetString(239664)
        Me.FaseE3.Size = New System.Drawing.Size(150, 18)
        Me.FaseE3.TabIndex = 3
        Me.FaseE3.Text = StringStore.Table.GetString(239680)
        '
        'FaseD3
        '
        Me.FaseD3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD3.Font = New System.Drawing.Font(StringStore.Table.GetString(239708), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD3.ForeColor = System.Drawing.Color.Blue
        Me.FaseD3.Location = New System.Drawing.Point(312, 20)
        Me.FaseD3.MantieniAltezza = False
        Me.FaseD3.Name = StringStore.Table.GetString(239724)
        Me.FaseD3.Size = New System.Drawing.Size(150, 18)
        Me.FaseD3.TabIndex = 2
        Me.FaseD3.Text = StringStore.Table.GetString(239740)
        '
        'FaseC3
        '
        Me.FaseC3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC3.Font = New System.Drawing.Font(StringStore.Table.GetString(239784), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC3.ForeColor = System.Drawing.Color.Blue
        Me.FaseC3.Location = New System.Drawing.Point(156, 20)
        Me.FaseC3.MantieniAltezza = False
        Me.FaseC3.Name = StringStore.Table.GetString(239800)
        Me.FaseC3.Size = New System.Drawing.Size(150, 18)
        Me.FaseC3.TabIndex = 1
        Me.FaseC3.Text = StringStore.Table.GetString(239816)
        '
        'FaseB3
        '
        Me.FaseB3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseB3.Font = New System.Drawing.Font(StringStore.Table.GetString(239858), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseB3.ForeColor = System.Drawing.Color.Blue
        Me.FaseB3.Location = New System.Drawing.Point(6, 20)
        Me.FaseB3.MantieniAltezza = False
        Me.FaseB3.Name = StringStore.Table.GetString(239874)
        Me.FaseB3.Size = New System.Drawing.Size(150, 18)
        Me.FaseB3.TabIndex = 0
        Me.FaseB3.Text = StringStore.Table.GetString(239890)
        '
        'lbNome3
        '
        Me.lbNome3.BackColor = System.Drawing.Color.Transparent
        Me.lbNome3.Font = New System.Drawing.Font(StringStore.Table.GetString(239928), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome3.ForeColor = System.Drawing.Color.Brown
        Me.lbNome3.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome3.Location = New System.Drawing.Point(10, 15)
        Me.lbNome3.Name = StringStore.Table.GetString(239944)
        Me.lbNome3.Size = New System.Drawing.Size(180, 22)
        Me.lbNome3.TabIndex = 101
        Me.lbNome3.Text = StringStore.Table.GetString(239962)
        Me.lbNome3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo3
        '
        Me.lbProfilo3.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo3.Font = New System.Drawing.Font(StringStore.Table.GetString(239974), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo3.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo3.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo3.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo3.Name = StringStore.Table.GetString(239990)
        Me.lbProfilo3.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo3.TabIndex = 102
        Me.lbProfilo3.Text = StringStore.Table.GetString(240014)
        Me.lbProfilo3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo3
        '
        Me.Profilo3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo3.Font = New System.Drawing.Font(StringStore.Table.GetString(240060), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo3.ItemHeight = 13
        Me.Profilo3.Items.AddRange(New Object() {StringStore.Table.GetString(240076), StringStore.Table.GetString(240180), StringStore.Table.GetString(240238), StringStore.Table.GetString(240308)})
        Me.Profilo3.Location = New System.Drawing.Point(190, 38)
        Me.Profilo3.Name = StringStore.Table.GetString(240364)
        Me.Profilo3.Size = New System.Drawing.Size(320, 21)
        Me.Profilo3.TabIndex = 103
        '
        'Prestazione3
        '
        Me.Prestazione3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione3.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione3.ConsentiZero = True
        Me.Prestazione3.Font = New System.Drawing.Font(StringStore.Table.GetString(240384), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione3.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione3.MantieniColore = False
        Me.Prestazione3.Multiline = True
        Me.Prestazione3.Name = StringStore.Table.GetString(240400)
        Me.Prestazione3.NumeroCifreDecimali = 2
        Me.Prestazione3.SempreDecimali = False
        Me.Prestazione3.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione3.TabIndex = 113
        Me.Prestazione3.Text = StringStore.Table.GetString(240428)
        Me.Prestazione3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione3.Valore = 1.0R
        Me.Prestazione3.ValoreMassimo = 1.0R
        Me.Prestazione3.ValoreMinimo = 0.0R
        '
        'Importo3
        '
        Me.Importo3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo3.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo3.ConsentiZero = True
        Me.Importo3.Font = New System.Drawing.Font(StringStore.Table.GetString(240440), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo3.Location = New System.Drawing.Point(510, 59)
        Me.Importo3.MantieniColore = False
        Me.Importo3.Multiline = True
        Me.Importo3.Name = StringStore.Table.GetString(240456)
        Me.Importo3.NumeroCifreDecimali = 2
        Me.Importo3.SempreDecimali = False
        Me.Importo3.Size = New System.Drawing.Size(130, 22)
        Me.Importo3.TabIndex = 115
        Me.Importo3.Text = StringStore.Table.GetString(240476)
        Me.Importo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo3.Valore = 0.0R
        Me.Importo3.ValoreMassimo = 100000000000000.0R
        Me.Importo3.ValoreMinimo = 0.0R
        '
        'lbImporto3
        '
        Me.lbImporto3.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto3.Font = New System.Drawing.Font(StringStore.Table.GetString(240488), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto3.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto3.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto3.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto3.Name = StringStore.Table.GetString(240504)
        Me.lbImporto3.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto3.TabIndex = 114
        Me.lbImporto3.Text = StringStore.Table.GetString(240528)
        Me.lbImporto3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione3
        '
        Me.lbPrestazione3.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione3.Font = New System.Drawing.Font(StringStore.Table.GetString(240582), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione3.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione3.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione3.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione3.Name = StringStore.Table.GetString(240598)
        Me.lbPrestazione3.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione3.TabIndex = 104
        Me.lbPrestazione3.Text = StringStore.Table.GetString(240630)
        Me.lbPrestazione3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTecnico4
        '
        Me.gbTecnico4.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico4.Controls.Add(Me.btNome4)
        Me.gbTecnico4.Controls.Add(Me.gbFasi4)
        Me.gbTecnico4.Controls.Add(Me.lbNome4)
        Me.gbTecnico4.Controls.Add(Me.lbProfilo4)
        Me.gbTecnico4.Controls.Add(Me.Profilo4)
        Me.gbTecnico4.Controls.Add(Me.Prestazione4)
        Me.gbTecnico4.Controls.Add(Me.Importo4)
        Me.gbTecnico4.Controls.Add(Me.lbImporto4)
        Me.gbTecnico4.Controls.Add(Me.lbPrestazione4)
        Me.gbTecnico4.Font = New System.Drawing.Font(StringStore.Table.GetString(240662), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico4.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico4.Location = New System.Drawing.Point(8, 416)
        Me.gbTecnico4.Name = StringStore.Table.GetString(240678)
        Me.gbTecnico4.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico4.TabIndex = 138
        Me.gbTecnico4.TabStop = False
        Me.gbTecnico4.Text = StringStore.Table.GetString(240702)
        '
        'btNome4
        '
        Me.btNome4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome4.Font = New System.Drawing.Font(StringStore.Table.GetString(240724), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome4.Location = New System.Drawing.Point(190, 16)
        Me.btNome4.Name = StringStore.Table.GetString(240740)
        Me.btNome4.Size = New System.Drawing.Size(450, 22)
        Me.btNome4.TabIndex = 121
        '
        'gbFasi4
        '
        Me.gbFasi4.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi4.Controls.Add(Me.FaseE4)
        Me.gbFasi4.Controls.Add(Me.FaseD4)
        Me.gbFasi4.Controls.Add(Me.FaseC4)
        Me.gbFasi4.Controls.Add(Me.FaseB4)
        Me.gbFasi4.Font = New System.Drawing.Font(StringStore.Table.GetString(240758), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi4.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi4.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi4.Name = StringStore.Table.GetString(240774)
        Me.gbFasi4.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi4.TabIndex = 120
        Me.gbFasi4.TabStop = False
        Me.gbFasi4.Text = StringStore.Table.GetString(240792)
        '
        'FaseE4
        '
        Me.FaseE4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE4.Font = New System.Drawing.Font(StringStore.Table.GetString(240836), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE4.ForeColor = System.Drawing.Color.Blue
        Me.FaseE4.Location = New System.Drawing.Point(468, 20)
        Me.FaseE4.MantieniAltezza = False
        Me.FaseE4.Name = StringStore.Table.GetString(240852)
        Me.FaseE4.Size = New System.Drawing.Size(150, 18)
        Me.FaseE4.TabIndex = 3
        Me.FaseE4.Text = StringStore.Table.GetString(240868)
        '
        'FaseD4
        '
        Me.FaseD4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD4.Font = New System.Drawing.Font(StringStore.Table.GetString(240896), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD4.ForeColor = System.Drawing.Color.Blue
        Me.FaseD4.Location = New System.Drawing.Point(312, 20)
        Me.FaseD4.MantieniAltezza = False
        Me.FaseD4.Name = StringStore.Table.GetString(240912)
        Me.FaseD4.Size = New System.Drawing.Size(150, 18)
        Me.FaseD4.TabIndex = 2
        Me.FaseD4.Text = StringStore.Table.GetString(240928)
        '
        'FaseC4
        '
        Me.FaseC4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC4.Font = New System.Drawing.Font(StringStore.Table.GetString(240972), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC4.ForeColor = System.Drawing.Color.Blue
        Me.FaseC4.Location = New System.Drawing.Point(156, 20)
        Me.FaseC4.MantieniAltezza = False
        Me.FaseC4.Name = StringStore.Table.GetString(240988)
        Me.FaseC4.Size = New System.Drawing.Size(150, 18)
        Me.FaseC4.TabIndex = 1
        Me.FaseC4.Text = StringStore.Table.GetString(241004)
        '
        'FaseB4
        '
        Me.FaseB4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseB4.Font = New System.Drawing.Font(StringStore.Table.GetString(241046), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseB4.ForeColor = System.Drawing.Color.Blue
        Me.FaseB4.Location = New System.Drawing.Point(6, 20)
        Me.FaseB4.MantieniAltezza = False
        Me.FaseB4.Name = StringStore.Table.GetString(241062)
        Me.FaseB4.Size = New System.Drawing.Size(150, 18)
        Me.FaseB4.TabIndex = 0
        Me.FaseB4.Text = StringStore.Table.GetString(241078)
        '
        'lbNome4
        '
        Me.lbNome4.BackColor = System.Drawing.Color.Transparent
        Me.lbNome4.Font = New System.Drawing.Font(StringStore.Table.GetString(241116), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome4.ForeColor = System.Drawing.Color.Brown
        Me.lbNome4.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome4.Location = New System.Drawing.Point(10, 15)
        Me.lbNome4.Name = StringStore.Table.GetString(241132)
        Me.lbNome4.Size = New System.Drawing.Size(180, 22)
        Me.lbNome4.TabIndex = 101
        Me.lbNome4.Text = StringStore.Table.GetString(241150)
        Me.lbNome4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo4
        '
        Me.lbProfilo4.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo4.Font = New System.Drawing.Font(StringStore.Table.GetString(241162), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo4.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo4.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo4.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo4.Name = StringStore.Table.GetString(241178)
        Me.lbProfilo4.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo4.TabIndex = 102
        Me.lbProfilo4.Text = StringStore.Table.GetString(241202)
        Me.lbProfilo4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo4
        '
        Me.Profilo4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo4.Font = New System.Drawing.Font(StringStore.Table.GetString(241248), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo4.ItemHeight = 13
        Me.Profilo4.Items.AddRange(New Object() {StringStore.Table.GetString(241264), StringStore.Table.GetString(241368), StringStore.Table.GetString(241426), StringStore.Table.GetString(241496)})
        Me.Profilo4.Location = New System.Drawing.Point(190, 38)
        Me.Profilo4.Name = StringStore.Table.GetString(241552)
        Me.Profilo4.Size = New System.Drawing.Size(320, 21)
        Me.Profilo4.TabIndex = 103
        '
        'Prestazione4
        '
        Me.Prestazione4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione4.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione4.ConsentiZero = True
        Me.Prestazione4.Font = New System.Drawing.Font(StringStore.Table.GetString(241572), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione4.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione4.MantieniColore = False
        Me.Prestazione4.Multiline = True
        Me.Prestazione4.Name = StringStore.Table.GetString(241588)
        Me.Prestazione4.NumeroCifreDecimali = 2
        Me.Prestazione4.SempreDecimali = False
        Me.Prestazione4.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione4.TabIndex = 113
        Me.Prestazione4.Text = StringStore.Table.GetString(241616)
        Me.Prestazione4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione4.Valore = 1.0R
        Me.Prestazione4.ValoreMassimo = 1.0R
        Me.Prestazione4.ValoreMinimo = 0.0R
        '
        'Importo4
        '
        Me.Importo4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo4.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo4.ConsentiZero = True
        Me.Importo4.Font = New System.Drawing.Font(StringStore.Table.GetString(241628), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo4.Location = New System.Drawing.Point(510, 59)
        Me.Importo4.MantieniColore = False
        Me.Importo4.Multiline = True
        Me.Importo4.Name = StringStore.Table.GetString(241644)
        Me.Importo4.NumeroCifreDecimali = 2
        Me.Importo4.SempreDecimali = False
        Me.Importo4.Size = New System.Drawing.Size(130, 22)
        Me.Importo4.TabIndex = 115
        Me.Importo4.Text = StringStore.Table.GetString(241664)
        Me.Importo4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo4.Valore = 0.0R
        Me.Importo4.ValoreMassimo = 100000000000000.0R
        Me.Importo4.ValoreMinimo = 0.0R
        '
        'lbImporto4
        '
        Me.lbImporto4.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto4.Font = New System.Drawing.Font(StringStore.Table.GetString(241676), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto4.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto4.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto4.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto4.Name = StringStore.Table.GetString(241692)
        Me.lbImporto4.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto4.TabIndex = 114
        Me.lbImporto4.Text = StringStore.Table.GetString(241716)
        Me.lbImporto4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione4
        '
        Me.lbPrestazione4.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione4.Font = New System.Drawing.Font(StringStore.Table.GetString(241770), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione4.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione4.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione4.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione4.Name = StringStore.Table.GetString(241786)
        Me.lbPrestazione4.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione4.TabIndex = 104
        Me.lbPrestazione4.Text = StringStore.Table.GetString(241818)
        Me.lbPrestazione4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTecnico5
        '
        Me.gbTecnico5.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico5.Controls.Add(Me.btNome5)
        Me.gbTecnico5.Controls.Add(Me.gbFasi5)
        Me.gbTecnico5.Controls.Add(Me.lbPrestazione5)
        Me.gbTecnico5.Controls.Add(Me.lbNome5)
        Me.gbTecnico5.Controls.Add(Me.lbProfilo5)
        Me.gbTecnico5.Controls.Add(Me.Profilo5)
        Me.gbTecnico5.Controls.Add(Me.Prestazione5)
        Me.gbTecnico5.Controls.Add(Me.Importo5)
        Me.gbTecnico5.Controls.Add(Me.lbImporto5)
        Me.gbTecnico5.Font = New System.Drawing.Font(StringStore.Table.GetString(241850), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico5.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico5.Location = New System.Drawing.Point(8, 560)
        Me.gbTecnico5.Name = StringStore.Table.GetString(241866)
        Me.gbTecnico5.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico5.TabIndex = 139
        Me.gbTecnico5.TabStop = False
        Me.gbTecnico5.Text = StringStore.Table.GetString(241890)
        '
        'btNome5
        '
        Me.btNome5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome5.Font = New System.Drawing.Font(StringStore.Table.GetString(241912), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome5.Location = New System.Drawing.Point(190, 16)
        Me.btNome5.Name = StringStore.Table.GetString(241928)
        Me.btNome5.Size = New System.Drawing.Size(450, 22)
        Me.btNome5.TabIndex = 125
        '
        'gbFasi5
        '
        Me.gbFasi5.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi5.Controls.Add(Me.FaseE5)
        Me.gbFasi5.Controls.Add(Me.FaseD5)
        Me.gbFasi5.Controls.Add(Me.FaseC5)
        Me.gbFasi5.Controls.Add(Me.faseB5)
        Me.gbFasi5.Font = New System.Drawing.Font(StringStore.Table.GetString(241946), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi5.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi5.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi5.Name = StringStore.Table.GetString(241962)
        Me.gbFasi5.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi5.TabIndex = 124
        Me.gbFasi5.TabStop = False
        Me.gbFasi5.Text = StringStore.Table.GetString(241980)
        '
        'FaseE5
        '
        Me.FaseE5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE5.Font = New System.Drawing.Font(StringStore.Table.GetString(242024), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE5.ForeColor = System.Drawing.Color.Blue
        Me.FaseE5.Location = New System.Drawing.Point(468, 20)
        Me.FaseE5.MantieniAltezza = False
        Me.FaseE5.Name = StringStore.Table.GetString(242040)
        Me.FaseE5.Size = New System.Drawing.Size(150, 18)
        Me.FaseE5.TabIndex = 3
        Me.FaseE5.Text = StringStore.Table.GetString(242056)
        '
        'FaseD5
        '
        Me.FaseD5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD5.Font = New System.Drawing.Font(StringStore.Table.GetString(242084), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD5.ForeColor = System.Drawing.Color.Blue
        Me.FaseD5.Location = New System.Drawing.Point(312, 20)
        Me.FaseD5.MantieniAltezza = False
        Me.FaseD5.Name = StringStore.Table.GetString(242100)
        Me.FaseD5.Size = New System.Drawing.Size(150, 18)
        Me.FaseD5.TabIndex = 2
        Me.FaseD5.Text = StringStore.Table.GetString(242116)
        '
        'FaseC5
        '
        Me.FaseC5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC5.Font = New System.Drawing.Font(StringStore.Table.GetString(242160), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC5.ForeColor = System.Drawing.Color.Blue
        Me.FaseC5.Location = New System.Drawing.Point(156, 20)
        Me.FaseC5.MantieniAltezza = False
        Me.FaseC5.Name = StringStore.Table.GetString(242176)
        Me.FaseC5.Size = New System.Drawing.Size(150, 18)
        Me.FaseC5.TabIndex = 1
        Me.FaseC5.Text = StringStore.Table.GetString(242192)
        '
        'faseB5
        '
        Me.faseB5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.faseB5.Font = New System.Drawing.Font(StringStore.Table.GetString(242234), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faseB5.ForeColor = System.Drawing.Color.Blue
        Me.faseB5.Location = New System.Drawing.Point(6, 20)
        Me.faseB5.MantieniAltezza = False
        Me.faseB5.Name = StringStore.Table.GetString(242250)
        Me.faseB5.Size = New System.Drawing.Size(150, 18)
        Me.faseB5.TabIndex = 0
        Me.faseB5.Text = StringStore.Table.GetString(242266)
        '
    End Sub

End Class
