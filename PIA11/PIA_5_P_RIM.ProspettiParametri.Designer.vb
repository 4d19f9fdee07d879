Partial Public NotInheritable Class PIA_5_P_RIM
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata usando Progettazione Windows.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.lblPIANTE10.Location = New System.Drawing.Point(104, 32)
        Me.lblPIANTE10.Name = "lblPIANTE10"
        Me.lblPIANTE10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPIANTE10.Size = New System.Drawing.Size(100, 17)
        Me.lblPIANTE10.TabIndex = 47
        Me.lblPIANTE10.Text = "Num. piante"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(528, 518)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "PROSPETTI e PARAMETRI"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.gbSezioniComplicate)
        Me.GroupBox4.Controls.Add(Me.gbSezioniRegolari)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox4.Location = New System.Drawing.Point(16, 200)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(496, 264)
        Me.GroupBox4.TabIndex = 152
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sezioni "
        '
        'gbSezioniComplicate
        '
        Me.gbSezioniComplicate.BackColor = System.Drawing.Color.Transparent
        Me.gbSezioniComplicate.Controls.Add(Me.CheckBox2)
        Me.gbSezioniComplicate.Controls.Add(Me.MaggiorazioneASezioniIrRegolare)
        Me.gbSezioniComplicate.Controls.Add(Me.MaggiorazioneBSezioniIRRegolare)
        Me.gbSezioniComplicate.Controls.Add(Me.SezioniI)
        Me.gbSezioniComplicate.Controls.Add(Me.Label11)
        Me.gbSezioniComplicate.Controls.Add(Me.Label10)
        Me.gbSezioniComplicate.Controls.Add(Me.Label14)
        Me.gbSezioniComplicate.Controls.Add(Me.Label18)
        Me.gbSezioniComplicate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSezioniComplicate.Location = New System.Drawing.Point(24, 138)
        Me.gbSezioniComplicate.Name = "gbSezioniComplicate"
        Me.gbSezioniComplicate.Size = New System.Drawing.Size(448, 100)
        Me.gbSezioniComplicate.TabIndex = 153
        Me.gbSezioniComplicate.TabStop = False
        Me.gbSezioniComplicate.Text = "Sezioni irregolari"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(20, 40)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox2.TabIndex = 152
        '
        'MaggiorazioneASezioniIrRegolare
        '
        Me.MaggiorazioneASezioniIrRegolare.BackColor = System.Drawing.Color.Transparent
        Me.MaggiorazioneASezioniIrRegolare.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggiorazioneASezioniIrRegolare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggiorazioneASezioniIrRegolare.Location = New System.Drawing.Point(336, 60)
        Me.MaggiorazioneASezioniIrRegolare.Name = "MaggiorazioneASezioniIrRegolare"
        Me.MaggiorazioneASezioniIrRegolare.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggiorazioneASezioniIrRegolare.Size = New System.Drawing.Size(16, 24)
        Me.MaggiorazioneASezioniIrRegolare.TabIndex = 149
        Me.MaggiorazioneASezioniIrRegolare.UseVisualStyleBackColor = False
        '
        'MaggiorazioneBSezioniIRRegolare
        '
        Me.MaggiorazioneBSezioniIRRegolare.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggiorazioneBSezioniIRRegolare.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggiorazioneBSezioniIRRegolare.ConsentiZero = True
        Me.MaggiorazioneBSezioniIRRegolare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggiorazioneBSezioniIRRegolare.Location = New System.Drawing.Point(352, 60)
        Me.MaggiorazioneBSezioniIRRegolare.MantieniColore = False
        Me.MaggiorazioneBSezioniIRRegolare.Multiline = True
        Me.MaggiorazioneBSezioniIRRegolare.Name = "MaggiorazioneBSezioniIRRegolare"
        Me.MaggiorazioneBSezioniIRRegolare.NumeroCifreDecimali = 2
        Me.MaggiorazioneBSezioniIRRegolare.SempreDecimali = False
        Me.MaggiorazioneBSezioniIRRegolare.Size = New System.Drawing.Size(50, 22)
        Me.MaggiorazioneBSezioniIRRegolare.TabIndex = 151
        Me.MaggiorazioneBSezioniIRRegolare.Text = "Beta"
        Me.MaggiorazioneBSezioniIRRegolare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggiorazioneBSezioniIRRegolare.Valore = 0
        Me.MaggiorazioneBSezioniIRRegolare.ValoreMassimo = CType(30, Double)
        Me.MaggiorazioneBSezioniIRRegolare.ValoreMinimo = CType(0, Double)
        '
        'SezioniI
        '
        Me.SezioniI.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SezioniI.ColoreFocus = System.Drawing.Color.Ivory
        Me.SezioniI.ConsentiZero = True
        Me.SezioniI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SezioniI.Location = New System.Drawing.Point(220, 60)
        Me.SezioniI.MantieniColore = False
        Me.SezioniI.Multiline = True
        Me.SezioniI.Name = "SezioniI"
        Me.SezioniI.NumeroCifreDecimali = 2
        Me.SezioniI.SempreDecimali = False
        Me.SezioniI.Size = New System.Drawing.Size(90, 23)
        Me.SezioniI.TabIndex = 148
        Me.SezioniI.Text = "0,00"
        Me.SezioniI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SezioniI.Valore = 0
        Me.SezioniI.ValoreMassimo = CType(99999, Double)
        Me.SezioniI.ValoreMinimo = CType(0, Double)
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(310, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(100, 17)
        Me.Label11.TabIndex = 139
        Me.Label11.Text = "A orditura"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(215, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(97, 17)
        Me.Label10.TabIndex = 138
        Me.Label10.Text = "Area totale"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Crimson
        Me.Label14.Location = New System.Drawing.Point(336, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(16, 17)
        Me.Label14.TabIndex = 145
        Me.Label14.Text = "A"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Crimson
        Me.Label18.Location = New System.Drawing.Point(352, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(40, 17)
        Me.Label18.TabIndex = 146
        Me.Label18.Text = "Beta"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbSezioniRegolari
        '
        Me.gbSezioniRegolari.BackColor = System.Drawing.Color.Transparent
        Me.gbSezioniRegolari.Controls.Add(Me.CheckBox1)
        Me.gbSezioniRegolari.Controls.Add(Me.Label7)
        Me.gbSezioniRegolari.Controls.Add(Me.Label9)
        Me.gbSezioniRegolari.Controls.Add(Me.Label20)
        Me.gbSezioniRegolari.Controls.Add(Me.Label34)
        Me.gbSezioniRegolari.Controls.Add(Me.SezioniR)
        Me.gbSezioniRegolari.Controls.Add(Me.MaggiorazioneASezioniRegolare)
        Me.gbSezioniRegolari.Controls.Add(Me.MaggiorazioneBSezioniRegolare)
        Me.gbSezioniRegolari.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSezioniRegolari.Location = New System.Drawing.Point(24, 26)
        Me.gbSezioniRegolari.Name = "gbSezioniRegolari"
        Me.gbSezioniRegolari.Size = New System.Drawing.Size(448, 100)
        Me.gbSezioniRegolari.TabIndex = 152
        Me.gbSezioniRegolari.TabStop = False
        Me.gbSezioniRegolari.Text = "Sezioni regolari"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(20, 40)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(16, 24)
        Me.CheckBox1.TabIndex = 151
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Crimson
        Me.Label7.Location = New System.Drawing.Point(352, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(40, 17)
        Me.Label7.TabIndex = 150
        Me.Label7.Text = "Beta"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Crimson
        Me.Label9.Location = New System.Drawing.Point(336, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(16, 17)
        Me.Label9.TabIndex = 149
        Me.Label9.Text = "A"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Navy
        Me.Label20.Location = New System.Drawing.Point(310, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(100, 17)
        Me.Label20.TabIndex = 148
        Me.Label20.Text = "A orditura"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Navy
        Me.Label34.Location = New System.Drawing.Point(215, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(97, 17)
        Me.Label34.TabIndex = 147
        Me.Label34.Text = "Area totale"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SezioniR
        '
        Me.SezioniR.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SezioniR.ColoreFocus = System.Drawing.Color.Ivory
        Me.SezioniR.ConsentiZero = True
        Me.SezioniR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SezioniR.Location = New System.Drawing.Point(220, 60)
        Me.SezioniR.MantieniColore = False
        Me.SezioniR.Multiline = True
        Me.SezioniR.Name = "SezioniR"
        Me.SezioniR.NumeroCifreDecimali = 2
        Me.SezioniR.SempreDecimali = False
        Me.SezioniR.Size = New System.Drawing.Size(90, 23)
        Me.SezioniR.TabIndex = 140
        Me.SezioniR.Text = "0"
        Me.SezioniR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SezioniR.Valore = 0
        Me.SezioniR.ValoreMassimo = CType(99999, Double)
        Me.SezioniR.ValoreMinimo = CType(0, Double)
        '
        'MaggiorazioneASezioniRegolare
        '
        Me.MaggiorazioneASezioniRegolare.BackColor = System.Drawing.Color.Transparent
        Me.MaggiorazioneASezioniRegolare.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggiorazioneASezioniRegolare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggiorazioneASezioniRegolare.Location = New System.Drawing.Point(336, 60)
        Me.MaggiorazioneASezioniRegolare.Name = "MaggiorazioneASezioniRegolare"
        Me.MaggiorazioneASezioniRegolare.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggiorazioneASezioniRegolare.Size = New System.Drawing.Size(16, 24)
        Me.MaggiorazioneASezioniRegolare.TabIndex = 141
        Me.MaggiorazioneASezioniRegolare.UseVisualStyleBackColor = False
        '
        'MaggiorazioneBSezioniRegolare
        '
        Me.MaggiorazioneBSezioniRegolare.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggiorazioneBSezioniRegolare.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggiorazioneBSezioniRegolare.ConsentiZero = True
        Me.MaggiorazioneBSezioniRegolare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggiorazioneBSezioniRegolare.Location = New System.Drawing.Point(352, 60)
        Me.MaggiorazioneBSezioniRegolare.MantieniColore = False
        Me.MaggiorazioneBSezioniRegolare.Multiline = True
        Me.MaggiorazioneBSezioniRegolare.Name = "MaggiorazioneBSezioniRegolare"
        Me.MaggiorazioneBSezioniRegolare.NumeroCifreDecimali = 2
        Me.MaggiorazioneBSezioniRegolare.SempreDecimali = False
        Me.MaggiorazioneBSezioniRegolare.Size = New System.Drawing.Size(50, 22)
        Me.MaggiorazioneBSezioniRegolare.TabIndex = 144
        Me.MaggiorazioneBSezioniRegolare.Text = "Beta"
        Me.MaggiorazioneBSezioniRegolare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggiorazioneBSezioniRegolare.Valore = 0
        Me.MaggiorazioneBSezioniRegolare.ValoreMassimo = CType(30, Double)
        Me.MaggiorazioneBSezioniRegolare.ValoreMinimo = CType(0, Double)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.MaggiorazioneAProspettiRegolare)
        Me.GroupBox1.Controls.Add(Me.MaggiorazioneBProspettiIrregolare)
        Me.GroupBox1.Controls.Add(Me.ProspettiR)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.nProspettiI)
        Me.GroupBox1.Controls.Add(Me.MaggiorazioneBProspettiRegolare)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.MaggiorazioneAProspettiIrregolare)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.lblPROSPETTI7)
        Me.GroupBox1.Controls.Add(Me.lblPROSPETTI1)
        Me.GroupBox1.Controls.Add(Me.ProspettiI)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.nProspettiR)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(496, 176)
        Me.GroupBox1.TabIndex = 135
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Prospetti "
        '
        'MaggiorazioneAProspettiRegolare
        '
        Me.MaggiorazioneAProspettiRegolare.BackColor = System.Drawing.Color.Transparent
        Me.MaggiorazioneAProspettiRegolare.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggiorazioneAProspettiRegolare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggiorazioneAProspettiRegolare.Location = New System.Drawing.Point(352, 80)
        Me.MaggiorazioneAProspettiRegolare.Name = "MaggiorazioneAProspettiRegolare"
        Me.MaggiorazioneAProspettiRegolare.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggiorazioneAProspettiRegolare.Size = New System.Drawing.Size(16, 24)
        Me.MaggiorazioneAProspettiRegolare.TabIndex = 90
        Me.MaggiorazioneAProspettiRegolare.UseVisualStyleBackColor = False
        '
        'MaggiorazioneBProspettiIrregolare
        '
        Me.MaggiorazioneBProspettiIrregolare.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggiorazioneBProspettiIrregolare.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggiorazioneBProspettiIrregolare.ConsentiZero = True
        Me.MaggiorazioneBProspettiIrregolare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggiorazioneBProspettiIrregolare.Location = New System.Drawing.Point(368, 112)
        Me.MaggiorazioneBProspettiIrregolare.MantieniColore = False
        Me.MaggiorazioneBProspettiIrregolare.Multiline = True
        Me.MaggiorazioneBProspettiIrregolare.Name = "MaggiorazioneBProspettiIrregolare"
        Me.MaggiorazioneBProspettiIrregolare.NumeroCifreDecimali = 2
        Me.MaggiorazioneBProspettiIrregolare.SempreDecimali = False
        Me.MaggiorazioneBProspettiIrregolare.Size = New System.Drawing.Size(50, 22)
        Me.MaggiorazioneBProspettiIrregolare.TabIndex = 105
        Me.MaggiorazioneBProspettiIrregolare.Text = "Beta"
        Me.MaggiorazioneBProspettiIrregolare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggiorazioneBProspettiIrregolare.Valore = 0
        Me.MaggiorazioneBProspettiIrregolare.ValoreMassimo = CType(30, Double)
        Me.MaggiorazioneBProspettiIrregolare.ValoreMinimo = CType(0, Double)
        '
        'ProspettiR
        '
        Me.ProspettiR.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ProspettiR.ColoreFocus = System.Drawing.Color.Ivory
        Me.ProspettiR.ConsentiZero = True
        Me.ProspettiR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProspettiR.Location = New System.Drawing.Point(232, 80)
        Me.ProspettiR.MantieniColore = False
        Me.ProspettiR.Multiline = True
        Me.ProspettiR.Name = "ProspettiR"
        Me.ProspettiR.NumeroCifreDecimali = 2
        Me.ProspettiR.SempreDecimali = False
        Me.ProspettiR.Size = New System.Drawing.Size(90, 23)
        Me.ProspettiR.TabIndex = 93
        Me.ProspettiR.Text = "0"
        Me.ProspettiR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ProspettiR.Valore = 0
        Me.ProspettiR.ValoreMassimo = CType(99999, Double)
        Me.ProspettiR.ValoreMinimo = CType(0, Double)
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Crimson
        Me.Label12.Location = New System.Drawing.Point(376, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(40, 17)
        Me.Label12.TabIndex = 130
        Me.Label12.Text = "Beta"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nProspettiI
        '
        Me.nProspettiI.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nProspettiI.ColoreFocus = System.Drawing.Color.Ivory
        Me.nProspettiI.ConsentiZero = True
        Me.nProspettiI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nProspettiI.Location = New System.Drawing.Point(440, 112)
        Me.nProspettiI.MantieniColore = False
        Me.nProspettiI.Multiline = True
        Me.nProspettiI.Name = "nProspettiI"
        Me.nProspettiI.NumeroCifreDecimali = 0
        Me.nProspettiI.SempreDecimali = False
        Me.nProspettiI.Size = New System.Drawing.Size(40, 23)
        Me.nProspettiI.TabIndex = 107
        Me.nProspettiI.Text = "0"
        Me.nProspettiI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nProspettiI.Valore = 0
        Me.nProspettiI.ValoreMassimo = CType(1.0E+12, Double)
        Me.nProspettiI.ValoreMinimo = CType(0, Double)
        '
        'MaggiorazioneBProspettiRegolare
        '
        Me.MaggiorazioneBProspettiRegolare.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaggiorazioneBProspettiRegolare.ColoreFocus = System.Drawing.Color.Ivory
        Me.MaggiorazioneBProspettiRegolare.ConsentiZero = True
        Me.MaggiorazioneBProspettiRegolare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaggiorazioneBProspettiRegolare.Location = New System.Drawing.Point(368, 80)
        Me.MaggiorazioneBProspettiRegolare.MantieniColore = False
        Me.MaggiorazioneBProspettiRegolare.Multiline = True
        Me.MaggiorazioneBProspettiRegolare.Name = "MaggiorazioneBProspettiRegolare"
        Me.MaggiorazioneBProspettiRegolare.NumeroCifreDecimali = 2
        Me.MaggiorazioneBProspettiRegolare.SempreDecimali = False
        Me.MaggiorazioneBProspettiRegolare.Size = New System.Drawing.Size(50, 22)
        Me.MaggiorazioneBProspettiRegolare.TabIndex = 94
        Me.MaggiorazioneBProspettiRegolare.Text = "Beta"
        Me.MaggiorazioneBProspettiRegolare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaggiorazioneBProspettiRegolare.Valore = 0
        Me.MaggiorazioneBProspettiRegolare.ValoreMassimo = CType(30, Double)
        Me.MaggiorazioneBProspettiRegolare.ValoreMinimo = CType(0, Double)
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(232, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(97, 17)
        Me.Label17.TabIndex = 132
        Me.Label17.Text = "Area totale"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Navy
        Me.Label21.Location = New System.Drawing.Point(440, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(32, 16)
        Me.Label21.TabIndex = 108
        Me.Label21.Text = "Num."
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MaggiorazioneAProspettiIrregolare
        '
        Me.MaggiorazioneAProspettiIrregolare.BackColor = System.Drawing.Color.Transparent
        Me.MaggiorazioneAProspettiIrregolare.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaggiorazioneAProspettiIrregolare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaggiorazioneAProspettiIrregolare.Location = New System.Drawing.Point(352, 112)
        Me.MaggiorazioneAProspettiIrregolare.Name = "MaggiorazioneAProspettiIrregolare"
        Me.MaggiorazioneAProspettiIrregolare.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaggiorazioneAProspettiIrregolare.Size = New System.Drawing.Size(16, 24)
        Me.MaggiorazioneAProspettiIrregolare.TabIndex = 101
        Me.MaggiorazioneAProspettiIrregolare.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Crimson
        Me.Label13.Location = New System.Drawing.Point(352, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(16, 17)
        Me.Label13.TabIndex = 129
        Me.Label13.Text = "A"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPROSPETTI7
        '
        Me.lblPROSPETTI7.BackColor = System.Drawing.Color.Transparent
        Me.lblPROSPETTI7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPROSPETTI7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPROSPETTI7.ForeColor = System.Drawing.Color.Navy
        Me.lblPROSPETTI7.Location = New System.Drawing.Point(32, 104)
        Me.lblPROSPETTI7.Name = "lblPROSPETTI7"
        Me.lblPROSPETTI7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPROSPETTI7.Size = New System.Drawing.Size(184, 40)
        Me.lblPROSPETTI7.TabIndex = 94
        Me.lblPROSPETTI7.Text = "Prospetti irregolari"
        Me.lblPROSPETTI7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPROSPETTI1
        '
        Me.lblPROSPETTI1.BackColor = System.Drawing.Color.Transparent
        Me.lblPROSPETTI1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPROSPETTI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPROSPETTI1.ForeColor = System.Drawing.Color.Navy
        Me.lblPROSPETTI1.Location = New System.Drawing.Point(16, 72)
        Me.lblPROSPETTI1.Name = "lblPROSPETTI1"
        Me.lblPROSPETTI1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPROSPETTI1.Size = New System.Drawing.Size(208, 40)
        Me.lblPROSPETTI1.TabIndex = 83
        Me.lblPROSPETTI1.Text = "Prospetti regolari"
        Me.lblPROSPETTI1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProspettiI
        '
        Me.ProspettiI.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ProspettiI.ColoreFocus = System.Drawing.Color.Ivory
        Me.ProspettiI.ConsentiZero = True
        Me.ProspettiI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProspettiI.Location = New System.Drawing.Point(232, 112)
        Me.ProspettiI.MantieniColore = False
        Me.ProspettiI.Multiline = True
        Me.ProspettiI.Name = "ProspettiI"
        Me.ProspettiI.NumeroCifreDecimali = 2
        Me.ProspettiI.SempreDecimali = False
        Me.ProspettiI.Size = New System.Drawing.Size(90, 23)
        Me.ProspettiI.TabIndex = 104
        Me.ProspettiI.Text = "0,00"
        Me.ProspettiI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ProspettiI.Valore = 0
        Me.ProspettiI.ValoreMassimo = CType(99999, Double)
        Me.ProspettiI.ValoreMinimo = CType(0, Double)
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Navy
        Me.Label19.Location = New System.Drawing.Point(328, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(100, 17)
        Me.Label19.TabIndex = 133
        Me.Label19.Text = "A orditura"
        '
        'nProspettiR
        '
        Me.nProspettiR.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nProspettiR.ColoreFocus = System.Drawing.Color.Ivory
        Me.nProspettiR.ConsentiZero = True
        Me.nProspettiR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nProspettiR.Location = New System.Drawing.Point(440, 80)
        Me.nProspettiR.MantieniColore = False
        Me.nProspettiR.Multiline = True
        Me.nProspettiR.Name = "nProspettiR"
        Me.nProspettiR.NumeroCifreDecimali = 0
        Me.nProspettiR.SempreDecimali = False
        Me.nProspettiR.Size = New System.Drawing.Size(40, 23)
        Me.nProspettiR.TabIndex = 134
        Me.nProspettiR.Text = "0"
        Me.nProspettiR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nProspettiR.Valore = 0
        Me.nProspettiR.ValoreMassimo = CType(1.0E+12, Double)
        Me.nProspettiR.ValoreMinimo = CType(0, Double)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.cmdABBANDONA)
        Me.Panel2.Controls.Add(Me.cmdPROCEDI)
        Me.Panel2.Controls.Add(Me.cmdHELP)
        Me.Panel2.Location = New System.Drawing.Point(68, 571)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(420, 30)
        Me.Panel2.TabIndex = 118
        '
        'cmdABBANDONA
        '
        Me.cmdABBANDONA.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdABBANDONA.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdABBANDONA.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdABBANDONA.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdABBANDONA.Location = New System.Drawing.Point(0, 0)
        Me.cmdABBANDONA.Name = "cmdABBANDONA"
        Me.cmdABBANDONA.Size = New System.Drawing.Size(140, 30)
        Me.cmdABBANDONA.TabIndex = 71
        Me.cmdABBANDONA.Text = "Abbandona la fase"
        Me.cmdABBANDONA.UseVisualStyleBackColor = False
        '
        'cmdPROCEDI
        '
        Me.cmdPROCEDI.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdPROCEDI.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdPROCEDI.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPROCEDI.ForeColor = System.Drawing.Color.DarkGreen
        Me.cmdPROCEDI.Location = New System.Drawing.Point(280, 0)
        Me.cmdPROCEDI.Name = "cmdPROCEDI"
        Me.cmdPROCEDI.Size = New System.Drawing.Size(140, 30)
        Me.cmdPROCEDI.TabIndex = 69
        Me.cmdPROCEDI.Text = "Procedi avanti"
        Me.cmdPROCEDI.UseVisualStyleBackColor = False
        '
        'cmdHELP
        '
        Me.cmdHELP.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdHELP.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHELP.ForeColor = System.Drawing.Color.DarkCyan
        Me.cmdHELP.Location = New System.Drawing.Point(140, 0)
        Me.cmdHELP.Name = "cmdHELP"
        Me.cmdHELP.Size = New System.Drawing.Size(140, 30)
        Me.cmdHELP.TabIndex = 70
        Me.cmdHELP.Text = "AIUTO"
        Me.cmdHELP.UseVisualStyleBackColor = False
        '
        'PIA_5_P_RIM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(760, 694)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.tcDATI)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PIA_5_P_RIM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Piante  soggette a pressoflessione biassiale (o retta)"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.tcDATI.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.fraPIANTASEMPLICE.ResumeLayout(False)
        Me.fraPIANTASEMPLICE.PerformLayout()
        Me.fraSCALA.ResumeLayout(False)
        Me.fraPIANTACOMPLICATA.ResumeLayout(False)
        Me.fraPIANTACOMPLICATA.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.gbSezioniComplicate.ResumeLayout(False)
        Me.gbSezioniComplicate.PerformLayout()
        Me.gbSezioniRegolari.ResumeLayout(False)
        Me.gbSezioniRegolari.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
