Partial Class PIA_6_2_Art18
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'lbPrestazione5
        '
        Me.lbPrestazione5.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione5.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione5.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione5.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione5.Name = "lbPrestazione5"
        Me.lbPrestazione5.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione5.TabIndex = 123
        Me.lbPrestazione5.Text = "Numero di  prestazioni  =>"
        Me.lbPrestazione5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbNome5
        '
        Me.lbNome5.BackColor = System.Drawing.Color.Transparent
        Me.lbNome5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome5.ForeColor = System.Drawing.Color.Brown
        Me.lbNome5.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome5.Location = New System.Drawing.Point(10, 15)
        Me.lbNome5.Name = "lbNome5"
        Me.lbNome5.Size = New System.Drawing.Size(180, 22)
        Me.lbNome5.TabIndex = 101
        Me.lbNome5.Text = "Nome e cognome =>"
        Me.lbNome5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo5
        '
        Me.lbProfilo5.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo5.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo5.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo5.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo5.Name = "lbProfilo5"
        Me.lbProfilo5.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo5.TabIndex = 102
        Me.lbProfilo5.Text = "Mansione esercitata =>"
        Me.lbProfilo5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo5
        '
        Me.Profilo5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo5.ItemHeight = 13
        Me.Profilo5.Items.AddRange(New Object() {"N.P.                                                                                           ", "Cod.    1                                                                                      ", "Cod.  2                                                                                      ", "Cod.  3                                                                                      "})
        Me.Profilo5.Location = New System.Drawing.Point(190, 38)
        Me.Profilo5.Name = "Profilo5"
        Me.Profilo5.Size = New System.Drawing.Size(320, 21)
        Me.Profilo5.TabIndex = 103
        '
        'Prestazione5
        '
        Me.Prestazione5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione5.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione5.ConsentiZero = True
        Me.Prestazione5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione5.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione5.MantieniColore = False
        Me.Prestazione5.Multiline = True
        Me.Prestazione5.Name = "Prestazione5"
        Me.Prestazione5.NumeroCifreDecimali = 2
        Me.Prestazione5.SempreDecimali = False
        Me.Prestazione5.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione5.TabIndex = 113
        Me.Prestazione5.Text = "0,00"
        Me.Prestazione5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione5.Valore = 1.0R
        Me.Prestazione5.ValoreMassimo = 1.0R
        Me.Prestazione5.ValoreMinimo = 0R
        '
        'Importo5
        '
        Me.Importo5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo5.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo5.ConsentiZero = True
        Me.Importo5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo5.Location = New System.Drawing.Point(510, 59)
        Me.Importo5.MantieniColore = False
        Me.Importo5.Multiline = True
        Me.Importo5.Name = "Importo5"
        Me.Importo5.NumeroCifreDecimali = 2
        Me.Importo5.SempreDecimali = False
        Me.Importo5.Size = New System.Drawing.Size(130, 22)
        Me.Importo5.TabIndex = 115
        Me.Importo5.Text = "0,00"
        Me.Importo5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo5.Valore = 0R
        Me.Importo5.ValoreMassimo = 100000000000000.0R
        Me.Importo5.ValoreMinimo = 0R
        '
        'lbImporto5
        '
        Me.lbImporto5.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto5.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto5.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto5.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto5.Name = "lbImporto5"
        Me.lbImporto5.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto5.TabIndex = 114
        Me.lbImporto5.Text = "Importo unitario  in Euro    =>"
        Me.lbImporto5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbTecnico6
        '
        Me.gbTecnico6.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico6.Controls.Add(Me.btNome6)
        Me.gbTecnico6.Controls.Add(Me.gbFasi6)
        Me.gbTecnico6.Controls.Add(Me.lbNome6)
        Me.gbTecnico6.Controls.Add(Me.lbProfilo6)
        Me.gbTecnico6.Controls.Add(Me.Profilo6)
        Me.gbTecnico6.Controls.Add(Me.Prestazione6)
        Me.gbTecnico6.Controls.Add(Me.Importo6)
        Me.gbTecnico6.Controls.Add(Me.lbImporto6)
        Me.gbTecnico6.Controls.Add(Me.lbPrestazione6)
        Me.gbTecnico6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico6.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico6.Location = New System.Drawing.Point(8, 704)
        Me.gbTecnico6.Name = "gbTecnico6"
        Me.gbTecnico6.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico6.TabIndex = 140
        Me.gbTecnico6.TabStop = False
        Me.gbTecnico6.Text = "Lavoratore n. 6 "
        '
        'btNome6
        '
        Me.btNome6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome6.Location = New System.Drawing.Point(190, 16)
        Me.btNome6.Name = "btNome6"
        Me.btNome6.Size = New System.Drawing.Size(450, 22)
        Me.btNome6.TabIndex = 127
        '
        'gbFasi6
        '
        Me.gbFasi6.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi6.Controls.Add(Me.FaseE6)
        Me.gbFasi6.Controls.Add(Me.FaseD6)
        Me.gbFasi6.Controls.Add(Me.FaseC6)
        Me.gbFasi6.Controls.Add(Me.faseB6)
        Me.gbFasi6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi6.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi6.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi6.Name = "gbFasi6"
        Me.gbFasi6.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi6.TabIndex = 126
        Me.gbFasi6.TabStop = False
        Me.gbFasi6.Text = "Distribuzione delle prestazioni per fasi"
        '
        'FaseE6
        '
        Me.FaseE6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE6.ForeColor = System.Drawing.Color.Blue
        Me.FaseE6.Location = New System.Drawing.Point(468, 20)
        Me.FaseE6.MantieniAltezza = False
        Me.FaseE6.Name = "FaseE6"
        Me.FaseE6.Size = New System.Drawing.Size(150, 18)
        Me.FaseE6.TabIndex = 3
        Me.FaseE6.Text = "Fase E"
        '
        'FaseD6
        '
        Me.FaseD6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD6.ForeColor = System.Drawing.Color.Blue
        Me.FaseD6.Location = New System.Drawing.Point(312, 20)
        Me.FaseD6.MantieniAltezza = False
        Me.FaseD6.Name = "FaseD6"
        Me.FaseD6.Size = New System.Drawing.Size(150, 18)
        Me.FaseD6.TabIndex = 2
        Me.FaseD6.Text = "Fase D"
        '
        'FaseC6
        '
        Me.FaseC6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC6.ForeColor = System.Drawing.Color.Blue
        Me.FaseC6.Location = New System.Drawing.Point(156, 20)
        Me.FaseC6.MantieniAltezza = False
        Me.FaseC6.Name = "FaseC6"
        Me.FaseC6.Size = New System.Drawing.Size(150, 18)
        Me.FaseC6.TabIndex = 1
        Me.FaseC6.Text = "Fase C"
        '
        'faseB6
        '
        Me.faseB6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.faseB6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faseB6.ForeColor = System.Drawing.Color.Blue
        Me.faseB6.Location = New System.Drawing.Point(6, 20)
        Me.faseB6.MantieniAltezza = False
        Me.faseB6.Name = "faseB6"
        Me.faseB6.Size = New System.Drawing.Size(150, 18)
        Me.faseB6.TabIndex = 0
        Me.faseB6.Text = "Fase B"
        '
        'lbNome6
        '
        Me.lbNome6.BackColor = System.Drawing.Color.Transparent
        Me.lbNome6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome6.ForeColor = System.Drawing.Color.Brown
        Me.lbNome6.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome6.Location = New System.Drawing.Point(10, 15)
        Me.lbNome6.Name = "lbNome6"
        Me.lbNome6.Size = New System.Drawing.Size(180, 22)
        Me.lbNome6.TabIndex = 119
        Me.lbNome6.Text = "Nome e cognome =>"
        Me.lbNome6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo6
        '
        Me.lbProfilo6.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo6.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo6.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo6.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo6.Name = "lbProfilo6"
        Me.lbProfilo6.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo6.TabIndex = 120
        Me.lbProfilo6.Text = "Mansione esercitata =>"
        Me.lbProfilo6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo6
        '
        Me.Profilo6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo6.ItemHeight = 13
        Me.Profilo6.Items.AddRange(New Object() {"N.P.                                                                                           ", "Cod.    1                                                                                      ", "Cod.  2                                                                                      ", "Cod.  3                                                                                      "})
        Me.Profilo6.Location = New System.Drawing.Point(190, 38)
        Me.Profilo6.Name = "Profilo6"
        Me.Profilo6.Size = New System.Drawing.Size(320, 21)
        Me.Profilo6.TabIndex = 121
        '
        'Prestazione6
        '
        Me.Prestazione6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione6.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione6.ConsentiZero = True
        Me.Prestazione6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione6.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione6.MantieniColore = False
        Me.Prestazione6.Multiline = True
        Me.Prestazione6.Name = "Prestazione6"
        Me.Prestazione6.NumeroCifreDecimali = 2
        Me.Prestazione6.SempreDecimali = False
        Me.Prestazione6.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione6.TabIndex = 123
        Me.Prestazione6.Text = "0,00"
        Me.Prestazione6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione6.Valore = 1.0R
        Me.Prestazione6.ValoreMassimo = 1.0R
        Me.Prestazione6.ValoreMinimo = 0R
        '
        'Importo6
        '
        Me.Importo6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo6.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo6.ConsentiZero = True
        Me.Importo6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo6.Location = New System.Drawing.Point(510, 59)
        Me.Importo6.MantieniColore = False
        Me.Importo6.Multiline = True
        Me.Importo6.Name = "Importo6"
        Me.Importo6.NumeroCifreDecimali = 2
        Me.Importo6.SempreDecimali = False
        Me.Importo6.Size = New System.Drawing.Size(130, 22)
        Me.Importo6.TabIndex = 125
        Me.Importo6.Text = "0,00"
        Me.Importo6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo6.Valore = 0R
        Me.Importo6.ValoreMassimo = 100000000000000.0R
        Me.Importo6.ValoreMinimo = 0R
        '
        'lbImporto6
        '
        Me.lbImporto6.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto6.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto6.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto6.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto6.Name = "lbImporto6"
        Me.lbImporto6.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto6.TabIndex = 124
        Me.lbImporto6.Text = "Importo unitario  in Euro    =>"
        Me.lbImporto6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione6
        '
        Me.lbPrestazione6.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione6.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione6.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione6.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione6.Name = "lbPrestazione6"
        Me.lbPrestazione6.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione6.TabIndex = 122
        Me.lbPrestazione6.Text = "Numero di  prestazioni  =>"
        Me.lbPrestazione6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTecnico7
        '
        Me.gbTecnico7.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico7.Controls.Add(Me.btNome7)
        Me.gbTecnico7.Controls.Add(Me.gbFasi7)
        Me.gbTecnico7.Controls.Add(Me.lbNome7)
        Me.gbTecnico7.Controls.Add(Me.lbProfilo7)
        Me.gbTecnico7.Controls.Add(Me.Profilo7)
        Me.gbTecnico7.Controls.Add(Me.Prestazione7)
        Me.gbTecnico7.Controls.Add(Me.Importo7)
        Me.gbTecnico7.Controls.Add(Me.lbImporto7)
        Me.gbTecnico7.Controls.Add(Me.lbPrestazione7)
        Me.gbTecnico7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico7.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico7.Location = New System.Drawing.Point(8, 848)
        Me.gbTecnico7.Name = "gbTecnico7"
        Me.gbTecnico7.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico7.TabIndex = 141
        Me.gbTecnico7.TabStop = False
        Me.gbTecnico7.Text = "Lavoratore n. 7 "
        '
        'btNome7
        '
        Me.btNome7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome7.Location = New System.Drawing.Point(190, 16)
        Me.btNome7.Name = "btNome7"
        Me.btNome7.Size = New System.Drawing.Size(450, 22)
        Me.btNome7.TabIndex = 128
        '
        'gbFasi7
        '
        Me.gbFasi7.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi7.Controls.Add(Me.FaseE7)
        Me.gbFasi7.Controls.Add(Me.FaseD7)
        Me.gbFasi7.Controls.Add(Me.Fasec7)
        Me.gbFasi7.Controls.Add(Me.FaseB7)
        Me.gbFasi7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi7.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi7.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi7.Name = "gbFasi7"
        Me.gbFasi7.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi7.TabIndex = 127
        Me.gbFasi7.TabStop = False
        Me.gbFasi7.Text = "Distribuzione delle prestazioni per fasi"
        '
        'FaseE7
        '
        Me.FaseE7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE7.ForeColor = System.Drawing.Color.Blue
        Me.FaseE7.Location = New System.Drawing.Point(468, 20)
        Me.FaseE7.MantieniAltezza = False
        Me.FaseE7.Name = "FaseE7"
        Me.FaseE7.Size = New System.Drawing.Size(150, 18)
        Me.FaseE7.TabIndex = 3
        Me.FaseE7.Text = "Fase E"
        '
        'FaseD7
        '
        Me.FaseD7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD7.ForeColor = System.Drawing.Color.Blue
        Me.FaseD7.Location = New System.Drawing.Point(312, 20)
        Me.FaseD7.MantieniAltezza = False
        Me.FaseD7.Name = "FaseD7"
        Me.FaseD7.Size = New System.Drawing.Size(150, 18)
        Me.FaseD7.TabIndex = 2
        Me.FaseD7.Text = "Fase D"
        '
        'Fasec7
        '
        Me.Fasec7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Fasec7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fasec7.ForeColor = System.Drawing.Color.Blue
        Me.Fasec7.Location = New System.Drawing.Point(156, 20)
        Me.Fasec7.MantieniAltezza = False
        Me.Fasec7.Name = "Fasec7"
        Me.Fasec7.Size = New System.Drawing.Size(150, 18)
        Me.Fasec7.TabIndex = 1
        Me.Fasec7.Text = "Fase C"
        '
        'FaseB7
        '
        Me.FaseB7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseB7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseB7.ForeColor = System.Drawing.Color.Blue
        Me.FaseB7.Location = New System.Drawing.Point(6, 20)
        Me.FaseB7.MantieniAltezza = False
        Me.FaseB7.Name = "FaseB7"
        Me.FaseB7.Size = New System.Drawing.Size(150, 18)
        Me.FaseB7.TabIndex = 0
        Me.FaseB7.Text = "Fase B"
        '
        'lbNome7
        '
        Me.lbNome7.BackColor = System.Drawing.Color.Transparent
        Me.lbNome7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome7.ForeColor = System.Drawing.Color.Brown
        Me.lbNome7.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome7.Location = New System.Drawing.Point(10, 15)
        Me.lbNome7.Name = "lbNome7"
        Me.lbNome7.Size = New System.Drawing.Size(180, 22)
        Me.lbNome7.TabIndex = 120
        Me.lbNome7.Text = "Nome e cognome =>"
        Me.lbNome7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo7
        '
        Me.lbProfilo7.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo7.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo7.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo7.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo7.Name = "lbProfilo7"
        Me.lbProfilo7.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo7.TabIndex = 102
        Me.lbProfilo7.Text = "Mansione esercitata =>"
        Me.lbProfilo7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo7
        '
        Me.Profilo7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo7.ItemHeight = 13
        Me.Profilo7.Items.AddRange(New Object() {"N.P.                                                                                           ", "Cod.    1                                                                                      ", "Cod.  2                                                                                      ", "Cod.  3                                                                                      "})
        Me.Profilo7.Location = New System.Drawing.Point(190, 38)
        Me.Profilo7.Name = "Profilo7"
        Me.Profilo7.Size = New System.Drawing.Size(320, 21)
        Me.Profilo7.TabIndex = 103
        '
        'Prestazione7
        '
        Me.Prestazione7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione7.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione7.ConsentiZero = True
        Me.Prestazione7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione7.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione7.MantieniColore = False
        Me.Prestazione7.Multiline = True
        Me.Prestazione7.Name = "Prestazione7"
        Me.Prestazione7.NumeroCifreDecimali = 2
        Me.Prestazione7.SempreDecimali = False
        Me.Prestazione7.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione7.TabIndex = 113
        Me.Prestazione7.Text = "0,00"
        Me.Prestazione7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione7.Valore = 1.0R
        Me.Prestazione7.ValoreMassimo = 1.0R
        Me.Prestazione7.ValoreMinimo = 0R
        '
        'Importo7
        '
        Me.Importo7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo7.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo7.ConsentiZero = True
        Me.Importo7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo7.Location = New System.Drawing.Point(510, 59)
        Me.Importo7.MantieniColore = False
        Me.Importo7.Multiline = True
        Me.Importo7.Name = "Importo7"
        Me.Importo7.NumeroCifreDecimali = 2
        Me.Importo7.SempreDecimali = False
        Me.Importo7.Size = New System.Drawing.Size(130, 22)
        Me.Importo7.TabIndex = 115
        Me.Importo7.Text = "0,00"
        Me.Importo7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo7.Valore = 0R
        Me.Importo7.ValoreMassimo = 100000000000000.0R
        Me.Importo7.ValoreMinimo = 0R
        '
        'lbImporto7
        '
        Me.lbImporto7.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto7.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto7.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto7.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto7.Name = "lbImporto7"
        Me.lbImporto7.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto7.TabIndex = 114
        Me.lbImporto7.Text = "Importo unitario  in Euro    =>"
        Me.lbImporto7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione7
        '
        Me.lbPrestazione7.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPrestazione7.ForeColor = System.Drawing.Color.Brown
        Me.lbPrestazione7.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbPrestazione7.Location = New System.Drawing.Point(10, 59)
        Me.lbPrestazione7.Name = "lbPrestazione7"
        Me.lbPrestazione7.Size = New System.Drawing.Size(180, 22)
        Me.lbPrestazione7.TabIndex = 104
        Me.lbPrestazione7.Text = "Numero di  prestazioni  =>"
        Me.lbPrestazione7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTecnico8
        '
        Me.gbTecnico8.BackColor = System.Drawing.Color.Transparent
        Me.gbTecnico8.Controls.Add(Me.btNome8)
        Me.gbTecnico8.Controls.Add(Me.gbFasi8)
        Me.gbTecnico8.Controls.Add(Me.lbNome8)
        Me.gbTecnico8.Controls.Add(Me.lbProfilo8)
        Me.gbTecnico8.Controls.Add(Me.Profilo8)
        Me.gbTecnico8.Controls.Add(Me.Prestazione8)
        Me.gbTecnico8.Controls.Add(Me.Importo8)
        Me.gbTecnico8.Controls.Add(Me.lbImporto8)
        Me.gbTecnico8.Controls.Add(Me.lbPrestazione8)
        Me.gbTecnico8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTecnico8.ForeColor = System.Drawing.Color.Blue
        Me.gbTecnico8.Location = New System.Drawing.Point(8, 992)
        Me.gbTecnico8.Name = "gbTecnico8"
        Me.gbTecnico8.Size = New System.Drawing.Size(650, 130)
        Me.gbTecnico8.TabIndex = 142
        Me.gbTecnico8.TabStop = False
        Me.gbTecnico8.Text = "Lavoratore n. 8 "
        '
        'btNome8
        '
        Me.btNome8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btNome8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNome8.Location = New System.Drawing.Point(190, 16)
        Me.btNome8.Name = "btNome8"
        Me.btNome8.Size = New System.Drawing.Size(450, 22)
        Me.btNome8.TabIndex = 129
        '
        'gbFasi8
        '
        Me.gbFasi8.BackColor = System.Drawing.Color.Transparent
        Me.gbFasi8.Controls.Add(Me.FaseE8)
        Me.gbFasi8.Controls.Add(Me.FaseD8)
        Me.gbFasi8.Controls.Add(Me.FaseC8)
        Me.gbFasi8.Controls.Add(Me.faseB8)
        Me.gbFasi8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFasi8.ForeColor = System.Drawing.Color.Maroon
        Me.gbFasi8.Location = New System.Drawing.Point(8, 80)
        Me.gbFasi8.Name = "gbFasi8"
        Me.gbFasi8.Size = New System.Drawing.Size(632, 45)
        Me.gbFasi8.TabIndex = 128
        Me.gbFasi8.TabStop = False
        Me.gbFasi8.Text = "Distribuzione delle prestazioni per fasi"
        '
        'FaseE8
        '
        Me.FaseE8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseE8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseE8.ForeColor = System.Drawing.Color.Blue
        Me.FaseE8.Location = New System.Drawing.Point(468, 20)
        Me.FaseE8.MantieniAltezza = False
        Me.FaseE8.Name = "FaseE8"
        Me.FaseE8.Size = New System.Drawing.Size(150, 18)
        Me.FaseE8.TabIndex = 3
        Me.FaseE8.Text = "Fase E"
        '
        'FaseD8
        '
        Me.FaseD8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseD8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseD8.ForeColor = System.Drawing.Color.Blue
        Me.FaseD8.Location = New System.Drawing.Point(312, 20)
        Me.FaseD8.MantieniAltezza = False
        Me.FaseD8.Name = "FaseD8"
        Me.FaseD8.Size = New System.Drawing.Size(150, 18)
        Me.FaseD8.TabIndex = 2
        Me.FaseD8.Text = "Fase D"
        '
        'FaseC8
        '
        Me.FaseC8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FaseC8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaseC8.ForeColor = System.Drawing.Color.Blue
        Me.FaseC8.Location = New System.Drawing.Point(156, 20)
        Me.FaseC8.MantieniAltezza = False
        Me.FaseC8.Name = "FaseC8"
        Me.FaseC8.Size = New System.Drawing.Size(150, 18)
        Me.FaseC8.TabIndex = 1
        Me.FaseC8.Text = "Fase C"
        '
        'faseB8
        '
        Me.faseB8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.faseB8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faseB8.ForeColor = System.Drawing.Color.Blue
        Me.faseB8.Location = New System.Drawing.Point(6, 20)
        Me.faseB8.MantieniAltezza = False
        Me.faseB8.Name = "faseB8"
        Me.faseB8.Size = New System.Drawing.Size(150, 18)
        Me.faseB8.TabIndex = 0
        Me.faseB8.Text = "Fase B"
        '
        'lbNome8
        '
        Me.lbNome8.BackColor = System.Drawing.Color.Transparent
        Me.lbNome8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome8.ForeColor = System.Drawing.Color.Brown
        Me.lbNome8.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbNome8.Location = New System.Drawing.Point(10, 15)
        Me.lbNome8.Name = "lbNome8"
        Me.lbNome8.Size = New System.Drawing.Size(180, 22)
        Me.lbNome8.TabIndex = 101
        Me.lbNome8.Text = "Nome e cognome =>"
        Me.lbNome8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProfilo8
        '
        Me.lbProfilo8.BackColor = System.Drawing.Color.Transparent
        Me.lbProfilo8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProfilo8.ForeColor = System.Drawing.Color.Brown
        Me.lbProfilo8.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbProfilo8.Location = New System.Drawing.Point(10, 37)
        Me.lbProfilo8.Name = "lbProfilo8"
        Me.lbProfilo8.Size = New System.Drawing.Size(180, 22)
        Me.lbProfilo8.TabIndex = 102
        Me.lbProfilo8.Text = "Mansione esercitata =>"
        Me.lbProfilo8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Profilo8
        '
        Me.Profilo8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Profilo8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profilo8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profilo8.ItemHeight = 13
        Me.Profilo8.Items.AddRange(New Object() {"N.P.                                                                                           ", "Cod.    1                                                                                      ", "Cod.  2                                                                                      ", "Cod.  3                                                                                      "})
        Me.Profilo8.Location = New System.Drawing.Point(190, 38)
        Me.Profilo8.Name = "Profilo8"
        Me.Profilo8.Size = New System.Drawing.Size(320, 21)
        Me.Profilo8.TabIndex = 103
        '
        'Prestazione8
        '
        Me.Prestazione8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Prestazione8.ColoreFocus = System.Drawing.Color.Ivory
        Me.Prestazione8.ConsentiZero = True
        Me.Prestazione8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prestazione8.Location = New System.Drawing.Point(190, 59)
        Me.Prestazione8.MantieniColore = False
        Me.Prestazione8.Multiline = True
        Me.Prestazione8.Name = "Prestazione8"
        Me.Prestazione8.NumeroCifreDecimali = 2
        Me.Prestazione8.SempreDecimali = False
        Me.Prestazione8.Size = New System.Drawing.Size(72, 22)
        Me.Prestazione8.TabIndex = 113
        Me.Prestazione8.Text = "0,00"
        Me.Prestazione8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prestazione8.Valore = 1.0R
        Me.Prestazione8.ValoreMassimo = 1.0R
        Me.Prestazione8.ValoreMinimo = 0R
        '
        'Importo8
        '
        Me.Importo8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Importo8.ColoreFocus = System.Drawing.Color.Ivory
        Me.Importo8.ConsentiZero = True
        Me.Importo8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importo8.Location = New System.Drawing.Point(510, 59)
        Me.Importo8.MantieniColore = False
        Me.Importo8.Multiline = True
        Me.Importo8.Name = "Importo8"
        Me.Importo8.NumeroCifreDecimali = 2
        Me.Importo8.SempreDecimali = False
        Me.Importo8.Size = New System.Drawing.Size(130, 22)
        Me.Importo8.TabIndex = 115
        Me.Importo8.Text = "0,00"
        Me.Importo8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Importo8.Valore = 0R
        Me.Importo8.ValoreMassimo = 100000000000000.0R
        Me.Importo8.ValoreMinimo = 0R
        '
        'lbImporto8
        '
        Me.lbImporto8.BackColor = System.Drawing.Color.Transparent
        Me.lbImporto8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbImporto8.ForeColor = System.Drawing.Color.Brown
        Me.lbImporto8.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbImporto8.Location = New System.Drawing.Point(320, 59)
        Me.lbImporto8.Name = "lbImporto8"
        Me.lbImporto8.Size = New System.Drawing.Size(200, 22)
        Me.lbImporto8.TabIndex = 114
        Me.lbImporto8.Text = "Importo unitario  in Euro    =>"
        Me.lbImporto8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPrestazione8
        '
        Me.lbPrestazione8.BackColor = System.Drawing.Color.Transparent
        Me.lbPrestazione8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
