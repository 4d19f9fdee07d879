Partial Class PIA_6_5_QE
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form 
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label19_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 127)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(230, 21)
        Me.Label19.TabIndex = 128
        Me.Label19.Text = "Minimo al quale si cessa la Rivalutazione"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.PowderBlue
        Me.Label18.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label18_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 100)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(230, 21)
        Me.Label18.TabIndex = 127
        Me.Label18.Text = "Tasso Rivalutazione Anno Precedente"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.PowderBlue
        Me.Label17.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label17_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 73)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(230, 21)
        Me.Label17.TabIndex = 126
        Me.Label17.Text = "Tasso Rivalutazione Anno Corrente T.F.R."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.PowderBlue
        Me.Label16.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label16_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(230, 21)
        Me.Label16.TabIndex = 125
        Me.Label16.Text = "Tasso Rivalutazione Preesistente"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.PowderBlue
        Me.Label15.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label15_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(230, 21)
        Me.Label15.TabIndex = 114
        Me.Label15.Text = "Retribuzione Fissa Contrattuale"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Bisque
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label4.Location = New System.Drawing.Point(3, 296)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(671, 13)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "...e prosegui con ANZ.SPETTANTI"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PRE_II7_C1
        '
        Me.PRE_II7_C1.BackColor = System.Drawing.Color.LightYellow
        Me.PRE_II7_C1.ColoreFocus = System.Drawing.Color.Ivory
        Me.PRE_II7_C1.ConsentiZero = True
        Me.PRE_II7_C1.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.PRE_II7_C1_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_II7_C1.ForeColor = System.Drawing.Color.Maroon
        Me.PRE_II7_C1.Location = New System.Drawing.Point(246, 46)
        Me.PRE_II7_C1.MantieniColore = False
        Me.PRE_II7_C1.Multiline = True
        Me.PRE_II7_C1.Name = "PRE_II7_C1"
        Me.PRE_II7_C1.NumeroCifreDecimali = 2
        Me.PRE_II7_C1.ReadOnly = True
        Me.PRE_II7_C1.SempreDecimali = False
        Me.PRE_II7_C1.Size = New System.Drawing.Size(100, 21)
        Me.PRE_II7_C1.TabIndex = 119
        Me.PRE_II7_C1.Text = "0,00"
        Me.PRE_II7_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PRE_II7_C1.Valore = 0.0R
        Me.PRE_II7_C1.ValoreMassimo = 1000000000000.0R
        Me.PRE_II7_C1.ValoreMinimo = 0.0R
        '
        'PRE_II7_C2
        '
        Me.PRE_II7_C2.BackColor = System.Drawing.Color.LightYellow
        Me.PRE_II7_C2.ColoreFocus = System.Drawing.Color.Ivory
        Me.PRE_II7_C2.ConsentiZero = True
        Me.PRE_II7_C2.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.PRE_II7_C2_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_II7_C2.ForeColor = System.Drawing.Color.Maroon
        Me.PRE_II7_C2.Location = New System.Drawing.Point(353, 46)
        Me.PRE_II7_C2.MantieniColore = False
        Me.PRE_II7_C2.Multiline = True
        Me.PRE_II7_C2.Name = "PRE_II7_C2"
        Me.PRE_II7_C2.NumeroCifreDecimali = 2
        Me.PRE_II7_C2.ReadOnly = True
        Me.PRE_II7_C2.SempreDecimali = False
        Me.PRE_II7_C2.Size = New System.Drawing.Size(100, 21)
        Me.PRE_II7_C2.TabIndex = 121
        Me.PRE_II7_C2.Text = "0,00"
        Me.PRE_II7_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PRE_II7_C2.Valore = 0.0R
        Me.PRE_II7_C2.ValoreMassimo = 1000000000000.0R
        Me.PRE_II7_C2.ValoreMinimo = 0.0R
        '
        'PRE_II7_C3
        '
        Me.PRE_II7_C3.BackColor = System.Drawing.Color.LightYellow
        Me.PRE_II7_C3.ColoreFocus = System.Drawing.Color.Ivory
        Me.PRE_II7_C3.ConsentiZero = True
        Me.PRE_II7_C3.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.PRE_II7_C3_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_II7_C3.ForeColor = System.Drawing.Color.Maroon
        Me.PRE_II7_C3.Location = New System.Drawing.Point(460, 46)
        Me.PRE_II7_C3.MantieniColore = False
        Me.PRE_II7_C3.Multiline = True
        Me.PRE_II7_C3.Name = "PRE_II7_C3"
        Me.PRE_II7_C3.NumeroCifreDecimali = 2
        Me.PRE_II7_C3.ReadOnly = True
        Me.PRE_II7_C3.SempreDecimali = False
        Me.PRE_II7_C3.Size = New System.Drawing.Size(100, 21)
        Me.PRE_II7_C3.TabIndex = 122
        Me.PRE_II7_C3.Text = "0,00"
        Me.PRE_II7_C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PRE_II7_C3.Valore = 0.0R
        Me.PRE_II7_C3.ValoreMassimo = 1000000000000.0R
        Me.PRE_II7_C3.ValoreMinimo = 0.0R
        '
        'PRE_II7_C4
        '
        Me.PRE_II7_C4.BackColor = System.Drawing.Color.LightYellow
        Me.PRE_II7_C4.ColoreFocus = System.Drawing.Color.Ivory
        Me.PRE_II7_C4.ConsentiZero = True
        Me.PRE_II7_C4.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.PRE_II7_C4_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRE_II7_C4.ForeColor = System.Drawing.Color.Maroon
        Me.PRE_II7_C4.Location = New System.Drawing.Point(567, 46)
        Me.PRE_II7_C4.MantieniColore = False
        Me.PRE_II7_C4.Multiline = True
        Me.PRE_II7_C4.Name = "PRE_II7_C4"
        Me.PRE_II7_C4.NumeroCifreDecimali = 2
        Me.PRE_II7_C4.ReadOnly = True
        Me.PRE_II7_C4.SempreDecimali = False
        Me.PRE_II7_C4.Size = New System.Drawing.Size(100, 21)
        Me.PRE_II7_C4.TabIndex = 123
        Me.PRE_II7_C4.Text = "0,00"
        Me.PRE_II7_C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PRE_II7_C4.Valore = 0.0R
        Me.PRE_II7_C4.ValoreMassimo = 1000000000000.0R
        Me.PRE_II7_C4.ValoreMinimo = 0.0R
        '
        'TabPage3_ALTRIONORARI
        '
        Me.TabPage3_ALTRIONORARI.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage3_ALTRIONORARI.Controls.Add(Me.GroupBox6)
        Me.TabPage3_ALTRIONORARI.Controls.Add(Me.GroupBox4)
        Me.TabPage3_ALTRIONORARI.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3_ALTRIONORARI.Name = "TabPage3_ALTRIONORARI"
        Me.TabPage3_ALTRIONORARI.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3_ALTRIONORARI.Size = New System.Drawing.Size(714, 581)
        Me.TabPage3_ALTRIONORARI.TabIndex = 2
        Me.TabPage3_ALTRIONORARI.Text = "ALTRI ONORARI"
        Me.TabPage3_ALTRIONORARI.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Controls.Add(Me.Label42)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.ToTAltriCA)
        Me.GroupBox6.Controls.Add(Me.ToTAltriOnorari)
        Me.GroupBox6.Location = New System.Drawing.Point(20, 247)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(672, 318)
        Me.GroupBox6.TabIndex = 115
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ALTRI ONORARI (Attività Libero Professionale, Extramoenia, e altre prestazioni)"
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.PowderBlue
        Me.Label51.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label51_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Maroon
        Me.Label51.Location = New System.Drawing.Point(574, 16)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(60, 21)
        Me.Label51.TabIndex = 147
        Me.Label51.Text = "Precedenti"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.PowderBlue
        Me.Label50.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label50_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Maroon
        Me.Label50.Location = New System.Drawing.Point(336, 16)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(60, 21)
        Me.Label50.TabIndex = 146
        Me.Label50.Text = "4° Anno"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.PowderBlue
        Me.Label46.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label46_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Maroon
        Me.Label46.Location = New System.Drawing.Point(478, 16)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(90, 21)
        Me.Label46.TabIndex = 145
        Me.Label46.Text = "Percentuale"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.PowderBlue
        Me.Label45.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label45_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Maroon
        Me.Label45.Location = New System.Drawing.Point(412, 16)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(60, 21)
        Me.Label45.TabIndex = 144
        Me.Label45.Text = "3° Anno"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.PowderBlue
        Me.Label44.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label44_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Maroon
        Me.Label44.Location = New System.Drawing.Point(239, 16)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(90, 21)
        Me.Label44.TabIndex = 143
        Me.Label44.Text = "2° Anno"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.PowderBlue
        Me.Label43.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label43_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Maroon
        Me.Label43.Location = New System.Drawing.Point(24, 16)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(189, 21)
        Me.Label43.TabIndex = 142
        Me.Label43.Text = "Prima sottilineare esercizio"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.PowderBlue
        Me.Label42.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label42_Font, 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Maroon
        Me.Label42.Location = New System.Drawing.Point(24, 291)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(189, 21)
        Me.Label42.TabIndex = 141
        Me.Label42.Text = "TOTALE PRESTAZIONI ABITUALI I"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ONOR_R6_CA)
        Me.GroupBox8.Controls.Add(Me.ONOR_R5_CA)
        Me.GroupBox8.Controls.Add(Me.ONOR_R4_CA)
        Me.GroupBox8.Controls.Add(Me.ONOR_R3_CA)
        Me.GroupBox8.Controls.Add(Me.ONOR_R2_CA)
        Me.GroupBox8.Controls.Add(Me.ONOR_R6_O)
        Me.GroupBox8.Controls.Add(Me.ONOR_R5_O)
        Me.GroupBox8.Controls.Add(Me.ONOR_R4_O)
        Me.GroupBox8.Controls.Add(Me.ONOR_R3_O)
        Me.GroupBox8.Controls.Add(Me.ONOR_R2_O)
        Me.GroupBox8.Controls.Add(Me.Label49)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.Label36)
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.ONOR_Perc_CA_1)
        Me.GroupBox8.Controls.Add(Me.ONOR_Perc_CA_RUP)
        Me.GroupBox8.Controls.Add(Me.ONOR_Perc_CA_Cont)
        Me.GroupBox8.Controls.Add(Me.ONOR_Perc_CA_CS)
        Me.GroupBox8.Controls.Add(Me.ONOR_Perc_CA_CA)
        Me.GroupBox8.Controls.Add(Me.CA4)
        Me.GroupBox8.Controls.Add(Me.ONOR_O1)
        Me.GroupBox8.Controls.Add(Me.ONOR_O5)
        Me.GroupBox8.Controls.Add(Me.ONOR_O4)
        Me.GroupBox8.Controls.Add(Me.CA3)
        Me.GroupBox8.Controls.Add(Me.CA1)
        Me.GroupBox8.Controls.Add(Me.CA5)
        Me.GroupBox8.Controls.Add(Me.ONOR_O3)
        Me.GroupBox8.Controls.Add(Me.CA2)
        Me.GroupBox8.Controls.Add(Me.ONOR_O2)
        Me.GroupBox8.Location = New System.Drawing.Point(14, 45)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(639, 164)
        Me.GroupBox8.TabIndex = 36
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "ATTIVITA' LIBERO PROFESSIONALE"
        '
        'ONOR_R6_CA
        '
        Me.ONOR_R6_CA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R6_CA.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R6_CA.ConsentiZero = True
        Me.ONOR_R6_CA.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.ONOR_R6_CA_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R6_CA.Location = New System.Drawing.Point(563, 127)
        Me.ONOR_R6_CA.MantieniColore = False
        Me.ONOR_R6_CA.Multiline = True
        Me.ONOR_R6_CA.Name = "ONOR_R6_CA"
        Me.ONOR_R6_CA.NumeroCifreDecimali = 2
        Me.ONOR_R6_CA.SempreDecimali = False
        Me.ONOR_R6_CA.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R6_CA.TabIndex = 155
        Me.ONOR_R6_CA.Text = "0,00"
        Me.ONOR_R6_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R6_CA.Valore = 0.0R
        Me.ONOR_R6_CA.ValoreMassimo = 60.0R
        Me.ONOR_R6_CA.ValoreMinimo = -1.0R
        '
        'ONOR_R5_CA
        '
        Me.ONOR_R5_CA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R5_CA.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R5_CA.ConsentiZero = True
        Me.ONOR_R5_CA.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.ONOR_R5_CA_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R5_CA.Location = New System.Drawing.Point(563, 100)
        Me.ONOR_R5_CA.MantieniColore = False
        Me.ONOR_R5_CA.Multiline = True
        Me.ONOR_R5_CA.Name = "ONOR_R5_CA"
        Me.ONOR_R5_CA.NumeroCifreDecimali = 2
        Me.ONOR_R5_CA.SempreDecimali = False
        Me.ONOR_R5_CA.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R5_CA.TabIndex = 154
        Me.ONOR_R5_CA.Text = "0,00"
        Me.ONOR_R5_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R5_CA.Valore = 0.0R
        Me.ONOR_R5_CA.ValoreMassimo = 60.0R
        Me.ONOR_R5_CA.ValoreMinimo = -1.0R
        '
        'ONOR_R4_CA
        '
        Me.ONOR_R4_CA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R4_CA.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R4_CA.ConsentiZero = True
        Me.ONOR_R4_CA.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.ONOR_R4_CA_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R4_CA.Location = New System.Drawing.Point(563, 73)
        Me.ONOR_R4_CA.MantieniColore = False
        Me.ONOR_R4_CA.Multiline = True
        Me.ONOR_R4_CA.Name = "ONOR_R4_CA"
        Me.ONOR_R4_CA.NumeroCifreDecimali = 2
        Me.ONOR_R4_CA.SempreDecimali = False
        Me.ONOR_R4_CA.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R4_CA.TabIndex = 153
        Me.ONOR_R4_CA.Text = "0,00"
        Me.ONOR_R4_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R4_CA.Valore = 0.0R
        Me.ONOR_R4_CA.ValoreMassimo = 60.0R
        Me.ONOR_R4_CA.ValoreMinimo = -1.0R
        '
        'ONOR_R3_CA
        '
        Me.ONOR_R3_CA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R3_CA.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R3_CA.ConsentiZero = True
        Me.ONOR_R3_CA.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.ONOR_R3_CA_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R3_CA.Location = New System.Drawing.Point(563, 46)
        Me.ONOR_R3_CA.MantieniColore = False
        Me.ONOR_R3_CA.Multiline = True
        Me.ONOR_R3_CA.Name = "ONOR_R3_CA"
        Me.ONOR_R3_CA.NumeroCifreDecimali = 2
        Me.ONOR_R3_CA.SempreDecimali = False
        Me.ONOR_R3_CA.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R3_CA.TabIndex = 152
        Me.ONOR_R3_CA.Text = "0,00"
        Me.ONOR_R3_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R3_CA.Valore = 0.0R
        Me.ONOR_R3_CA.ValoreMassimo = 60.0R
        Me.ONOR_R3_CA.ValoreMinimo = -1.0R
        '
        'ONOR_R2_CA
        '
        Me.ONOR_R2_CA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R2_CA.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R2_CA.ConsentiZero = True
        Me.ONOR_R2_CA.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.ONOR_R2_CA_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R2_CA.Location = New System.Drawing.Point(563, 19)
        Me.ONOR_R2_CA.MantieniColore = False
        Me.ONOR_R2_CA.Multiline = True
        Me.ONOR_R2_CA.Name = "ONOR_R2_CA"
        Me.ONOR_R2_CA.NumeroCifreDecimali = 2
        Me.ONOR_R2_CA.SempreDecimali = False
        Me.ONOR_R2_CA.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R2_CA.TabIndex = 151
        Me.ONOR_R2_CA.Text = "0,00"
        Me.ONOR_R2_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R2_CA.Valore = 0.0R
        Me.ONOR_R2_CA.ValoreMassimo = 60.0R
        Me.ONOR_R2_CA.ValoreMinimo = -1.0R
        '
        'ONOR_R6_O
        '
        Me.ONOR_R6_O.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R6_O.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R6_O.ConsentiZero = True
        Me.ONOR_R6_O.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.ONOR_R6_O_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R6_O.Location = New System.Drawing.Point(321, 127)
        Me.ONOR_R6_O.MantieniColore = False
        Me.ONOR_R6_O.Multiline = True
        Me.ONOR_R6_O.Name = "ONOR_R6_O"
        Me.ONOR_R6_O.NumeroCifreDecimali = 2
        Me.ONOR_R6_O.SempreDecimali = False
        Me.ONOR_R6_O.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R6_O.TabIndex = 150
        Me.ONOR_R6_O.Text = "0,00"
        Me.ONOR_R6_O.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R6_O.Valore = 0.0R
        Me.ONOR_R6_O.ValoreMassimo = 60.0R
        Me.ONOR_R6_O.ValoreMinimo = -1.0R
        '
        'ONOR_R5_O
        '
        Me.ONOR_R5_O.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R5_O.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R5_O.ConsentiZero = True
        Me.ONOR_R5_O.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.ONOR_R5_O_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R5_O.Location = New System.Drawing.Point(321, 100)
        Me.ONOR_R5_O.MantieniColore = False
        Me.ONOR_R5_O.Multiline = True
        Me.ONOR_R5_O.Name = "ONOR_R5_O"
        Me.ONOR_R5_O.NumeroCifreDecimali = 2
        Me.ONOR_R5_O.SempreDecimali = False
        Me.ONOR_R5_O.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R5_O.TabIndex = 149
        Me.ONOR_R5_O.Text = "0,00"
        Me.ONOR_R5_O.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R5_O.Valore = 0.0R
        Me.ONOR_R5_O.ValoreMassimo = 60.0R
        Me.ONOR_R5_O.ValoreMinimo = -1.0R
        '
        'ONOR_R4_O
        '
        Me.ONOR_R4_O.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R4_O.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R4_O.ConsentiZero = True
        Me.ONOR_R4_O.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.ONOR_R4_O_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R4_O.Location = New System.Drawing.Point(321, 73)
        Me.ONOR_R4_O.MantieniColore = False
        Me.ONOR_R4_O.Multiline = True
        Me.ONOR_R4_O.Name = "ONOR_R4_O"
        Me.ONOR_R4_O.NumeroCifreDecimali = 2
        Me.ONOR_R4_O.SempreDecimali = False
        Me.ONOR_R4_O.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R4_O.TabIndex = 148
        Me.ONOR_R4_O.Text = "0,00"
        Me.ONOR_R4_O.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R4_O.Valore = 0.0R
        Me.ONOR_R4_O.ValoreMassimo = 60.0R
        Me.ONOR_R4_O.ValoreMinimo = -1.0R
        '
        'ONOR_R3_O
        '
        Me.ONOR_R3_O.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R3_O.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R3_O.ConsentiZero = True
        Me.ONOR_R3_O.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.ONOR_R3_O_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R3_O.Location = New System.Drawing.Point(321, 46)
        Me.ONOR_R3_O.MantieniColore = False
        Me.ONOR_R3_O.Multiline = True
        Me.ONOR_R3_O.Name = "ONOR_R3_O"
        Me.ONOR_R3_O.NumeroCifreDecimali = 2
        Me.ONOR_R3_O.SempreDecimali = False
        Me.ONOR_R3_O.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R3_O.TabIndex = 147
        Me.ONOR_R3_O.Text = "0,00"
        Me.ONOR_R3_O.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R3_O.Valore = 0.0R
        Me.ONOR_R3_O.ValoreMassimo = 60.0R
        Me.ONOR_R3_O.ValoreMinimo = -1.0R
        '
        'ONOR_R2_O
        '
        Me.ONOR_R2_O.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_R2_O.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_R2_O.ConsentiZero = True
        Me.ONOR_R2_O.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.ONOR_R2_O_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_R2_O.Location = New System.Drawing.Point(321, 19)
        Me.ONOR_R2_O.MantieniColore = False
        Me.ONOR_R2_O.Multiline = True
        Me.ONOR_R2_O.Name = "ONOR_R2_O"
        Me.ONOR_R2_O.NumeroCifreDecimali = 2
        Me.ONOR_R2_O.SempreDecimali = False
        Me.ONOR_R2_O.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_R2_O.TabIndex = 146
        Me.ONOR_R2_O.Text = "0,00"
        Me.ONOR_R2_O.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_R2_O.Valore = 0.0R
        Me.ONOR_R2_O.ValoreMassimo = 60.0R
        Me.ONOR_R2_O.ValoreMinimo = -1.0R
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.PowderBlue
        Me.Label49.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label49_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Maroon
        Me.Label49.Location = New System.Drawing.Point(437, -29)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(90, 21)
        Me.Label49.TabIndex = 145
        Me.Label49.Text = "Percentuale"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.PowderBlue
        Me.Label39.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label39_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(10, 127)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(189, 21)
        Me.Label39.TabIndex = 139
        Me.Label39.Text = "6° Anno"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.PowderBlue
        Me.Label38.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label38_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(10, 100)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(189, 21)
        Me.Label38.TabIndex = 138
        Me.Label38.Text = "5° Anno"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.PowderBlue
        Me.Label37.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label37_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(10, 73)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(189, 21)
        Me.Label37.TabIndex = 137
        Me.Label37.Text = "4° Anno"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.PowderBlue
        Me.Label36.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label36_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(10, 46)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(189, 21)
        Me.Label36.TabIndex = 136
        Me.Label36.Text = "3° Anno"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.PowderBlue
        Me.Label35.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.Label35_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(10, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(189, 21)
        Me.Label35.TabIndex = 135
        Me.Label35.Text = "2° Anno"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ONOR_Perc_CA_1
        '
        Me.ONOR_Perc_CA_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_Perc_CA_1.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_Perc_CA_1.ConsentiZero = True
        Me.ONOR_Perc_CA_1.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.ONOR_Perc_CA_1_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_Perc_CA_1.Location = New System.Drawing.Point(401, 19)
        Me.ONOR_Perc_CA_1.MantieniColore = False
        Me.ONOR_Perc_CA_1.Multiline = True
        Me.ONOR_Perc_CA_1.Name = "ONOR_Perc_CA_1"
        Me.ONOR_Perc_CA_1.NumeroCifreDecimali = 2
        Me.ONOR_Perc_CA_1.SempreDecimali = False
        Me.ONOR_Perc_CA_1.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_Perc_CA_1.TabIndex = 26
        Me.ONOR_Perc_CA_1.Text = "0,00"
        Me.ONOR_Perc_CA_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_Perc_CA_1.Valore = 0.0R
        Me.ONOR_Perc_CA_1.ValoreMassimo = 60.0R
        Me.ONOR_Perc_CA_1.ValoreMinimo = -1.0R
        '
        'ONOR_Perc_CA_RUP
        '
        Me.ONOR_Perc_CA_RUP.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_Perc_CA_RUP.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_Perc_CA_RUP.ConsentiZero = True
        Me.ONOR_Perc_CA_RUP.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.ONOR_Perc_CA_RUP_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_Perc_CA_RUP.Location = New System.Drawing.Point(401, 127)
        Me.ONOR_Perc_CA_RUP.MantieniColore = False
        Me.ONOR_Perc_CA_RUP.Multiline = True
        Me.ONOR_Perc_CA_RUP.Name = "ONOR_Perc_CA_RUP"
        Me.ONOR_Perc_CA_RUP.NumeroCifreDecimali = 2
        Me.ONOR_Perc_CA_RUP.SempreDecimali = False
        Me.ONOR_Perc_CA_RUP.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_Perc_CA_RUP.TabIndex = 30
        Me.ONOR_Perc_CA_RUP.Text = "0,00"
        Me.ONOR_Perc_CA_RUP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_Perc_CA_RUP.Valore = 0.0R
        Me.ONOR_Perc_CA_RUP.ValoreMassimo = 60.0R
        Me.ONOR_Perc_CA_RUP.ValoreMinimo = -1.0R
        '
        'ONOR_Perc_CA_Cont
        '
        Me.ONOR_Perc_CA_Cont.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_Perc_CA_Cont.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_Perc_CA_Cont.ConsentiZero = True
        Me.ONOR_Perc_CA_Cont.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.ONOR_Perc_CA_Cont_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_Perc_CA_Cont.ForeColor = System.Drawing.Color.Black
        Me.ONOR_Perc_CA_Cont.Location = New System.Drawing.Point(401, 100)
        Me.ONOR_Perc_CA_Cont.MantieniColore = False
        Me.ONOR_Perc_CA_Cont.Multiline = True
        Me.ONOR_Perc_CA_Cont.Name = "ONOR_Perc_CA_Cont"
        Me.ONOR_Perc_CA_Cont.NumeroCifreDecimali = 2
        Me.ONOR_Perc_CA_Cont.SempreDecimali = False
        Me.ONOR_Perc_CA_Cont.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_Perc_CA_Cont.TabIndex = 29
        Me.ONOR_Perc_CA_Cont.Text = "0,00"
        Me.ONOR_Perc_CA_Cont.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_Perc_CA_Cont.Valore = 0.0R
        Me.ONOR_Perc_CA_Cont.ValoreMassimo = 60.0R
        Me.ONOR_Perc_CA_Cont.ValoreMinimo = -1.0R
        '
        'ONOR_Perc_CA_CS
        '
        Me.ONOR_Perc_CA_CS.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_Perc_CA_CS.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_Perc_CA_CS.ConsentiZero = True
        Me.ONOR_Perc_CA_CS.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.ONOR_Perc_CA_CS_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_Perc_CA_CS.Location = New System.Drawing.Point(401, 73)
        Me.ONOR_Perc_CA_CS.MantieniColore = False
        Me.ONOR_Perc_CA_CS.Multiline = True
        Me.ONOR_Perc_CA_CS.Name = "ONOR_Perc_CA_CS"
        Me.ONOR_Perc_CA_CS.NumeroCifreDecimali = 2
        Me.ONOR_Perc_CA_CS.SempreDecimali = False
        Me.ONOR_Perc_CA_CS.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_Perc_CA_CS.TabIndex = 28
        Me.ONOR_Perc_CA_CS.Text = "0,00"
        Me.ONOR_Perc_CA_CS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_Perc_CA_CS.Valore = 0.0R
        Me.ONOR_Perc_CA_CS.ValoreMassimo = 60.0R
        Me.ONOR_Perc_CA_CS.ValoreMinimo = -1.0R
        '
        'ONOR_Perc_CA_CA
        '
        Me.ONOR_Perc_CA_CA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ONOR_Perc_CA_CA.ColoreFocus = System.Drawing.Color.Ivory
        Me.ONOR_Perc_CA_CA.ConsentiZero = True
        Me.ONOR_Perc_CA_CA.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.ONOR_Perc_CA_CA_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ONOR_Perc_CA_CA.Location = New System.Drawing.Point(401, 46)
        Me.ONOR_Perc_CA_CA.MantieniColore = False
        Me.ONOR_Perc_CA_CA.Multiline = True
        Me.ONOR_Perc_CA_CA.Name = "ONOR_Perc_CA_CA"
        Me.ONOR_Perc_CA_CA.NumeroCifreDecimali = 2
        Me.ONOR_Perc_CA_CA.SempreDecimali = False
        Me.ONOR_Perc_CA_CA.Size = New System.Drawing.Size(60, 21)
        Me.ONOR_Perc_CA_CA.TabIndex = 27
        Me.ONOR_Perc_CA_CA.Text = "0,00"
        Me.ONOR_Perc_CA_CA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ONOR_Perc_CA_CA.Valore = 0.0R
        Me.ONOR_Perc_CA_CA.ValoreMassimo = 60.0R
        Me.ONOR_Perc_CA_CA.ValoreMinimo = -1.0R
        '
        'CA4
        '
        Me.CA4.BackColor = System.Drawing.Color.LightYellow
        Me.CA4.ColoreFocus = System.Drawing.Color.Yellow
        Me.CA4.ConsentiZero = True
        Me.CA4.Font = New System.Drawing.Font(My.Resources.PIA_6_5_QE.CA4_Font, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CA4.ForeColor = System.Drawing.Color.Maroon
        Me.CA4.Location = New System.Drawing.Point(467, 100)
        Me.CA4.MantieniColore = False
        Me.CA4.Multiline = True
        Me.CA4.Name = "CA4"
        Me.CA4.NumeroCifreDecimali = 2
        Me.CA4.ReadOnly = True
        Me.CA4.SempreDecimali = False
        Me.CA4.Size = New System.Drawing.Size(90, 21)
        Me.CA4.TabIndex = 22
    End Sub

End Class
